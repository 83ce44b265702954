''' <summary>
''' Loads two grids from the CloudHotel web service, one with visit (dnevnik) rows and one with
''' invoice (faktura) rows, and links the focused visit to the focused invoice through a third
''' service call. On load, captions are set first and then each grid is filled by its own call.
''' Every call creates a new client with the global auto-login credentials and the endpoint address
''' returned by Get_BL_Service_URI. The client is closed on success and aborted on any exception.
''' After a successful link only the visit grid is reloaded.
''' </summary>
Public Class HotelFakturePovezi
    ''' <summary>
    ''' The two grid loads are independent. If one fails, its grid stays unbound, and the other
    ''' still loads.
    ''' </summary>
    Private Sub HotelFakturePovezi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Resursi()
        Call PopulateGridDnevnik()
        Call PopulateGridFakture()
    End Sub
    ''' <summary>
    ''' Most captions come from LR by numeric key; a few are literal text. Partner, recipient and
    ''' OBRJED each have two columns that share one LR key, and the second caption has "#" appended
    ''' so the two headers differ.
    ''' </summary>
    Private Sub Resursi()
        Me.Text = "Posjete > Fakture"
        btnPovezi.Text = ">>>"
        btnIzlaz.Text = LR(56, 1)
        col_POSS_ID.Caption = LR(369, -1)
        col_OdDatum.Caption = LR(568, -1)
        col_DoDatum.Caption = LR(569, -1)
        col_Osoba.Caption = LR(203, -1)
        col_BrojSobe.Caption = LR(2694, -1)
        col_POSS_SOBATIP.Caption = LR(2695, -1)
        col_POSS_SOB_KAT.Caption = LR(1125, -1)
        col_Firma.Caption = LR(330, -1)
        col_Agencija.Caption = LR(602, -1)
        col_Event.Caption = LR(601, -1)
        col_Napomena.Caption = LR(290, -1)
        colPOSS_DJETE.Caption = LR(905, -1)
        colGrupa.Caption = LR(341, -1)
        colStvarniStatus.Caption = "StatusID"
        colPARTNERNAZIV.Caption = LR(495, -1)
        colRMZ_PARTNER.Caption = LR(495, -1) & "#"
        colRMZ_PRIMALACOPIS.Caption = LR(686, -1)
        colRMZ_PRIMALAC.Caption = LR(686, -1) & "#"
        colOBRJEDNAZIV.Caption = LR(934, -1)
        colRMZ_OBRJED.Caption = LR(934, -1) & "#"
        colRMZ_DOK.Caption = LR(369, -1)
        colRMZ_DATDOK.Caption = LR(261, -1)
        colRMZ_DPO.Caption = LR(933, -1)
        colRMZ_VALUTA.Caption = LR(710, -1)
        colRMZ_DOKPRATECI.Caption = LR(1239, -1)
        colRMZ_REAL_UGOVORID.Caption = LR(2401, -1)
        colRMZ_RF.Caption = LR(416, -1)
        colRMZ_POS_KASA.Caption = LR(2091, -1)
        colRMZ_PodVD.Caption = LR(350, -1)
        colRMZ_BF.Caption = LR(1200, -1)
        colRMZ_VN.Caption = LR(171, -1)
        colRMZ_NALOG.Caption = LR(455, -1)
        colRMZ_DATNALOG.Caption = LR(443, -1)
        colRMZ_POS_IZNOSSABODOVA.Caption = LR(925, -1)
        colRMZ_POS_SIFRAOSIGURANJA.Caption = LR(526, -1)
        colRMZ_POS_SMJENA.Caption = LR(2092, -1)
        colRMZ_POS_STATUS.Caption = LR(462, -1)
        colRMZ_POS_STOL.Caption = "Stol/Table"
        colRMZ_MJESEC_PUMPA.Caption = LR(813, -1) & "/" & LR(1198, -1)
        colRMZ_GODINA_PISTOLJ.Caption = LR(853, -1) & "/" & LR(1199, -1)
        colRMZ_ISPORUKA_NACIN.Caption = LR(1147, -1)
        colRMZ_ISPORUKA_STATUS.Caption = LR(462, -1)
        colRMZ_ISPORUKA_BROJ.Caption = LR(1148, -1)
        colRMZ_ISPORUKA_BESPLATNA.Caption = LR(947, -1)
        colISPORUKA_NACIN.Caption = LR(1147, -1)
        colISPORUKA_STATUS.Caption = LR(462, -1) & " isporuke"
        colRMZ_DATUM_VRIJEME.Caption = LR(543, -1)
        colRMZ_VOZAC.Caption = LR(367, -1)
        colP_TIPPARTNERA.Caption = LR(257, -1)
        colUPLATA.Caption = LR(1915, -1)
        colRMZ_NAPOMENA.Caption = LR(290, -1)
    End Sub

    ''' <summary>
    ''' The visit list is scoped by gFirmaGUID, gHotel_ObjekatID and gLanguage.
    ''' </summary>
    Private Sub PopulateGridDnevnik()
        Dim dstData As DataSet

        Dim sMessage As String = ""
        Dim cws As New CloudHotel.CloudHotelClient()
        cws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cws.ClientCredentials.UserName.Password = gAutoLoginPassword
        cws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Try
            dstData = cws.FP_PopulateGridDnevnik(gFirmaGUID, gHotel_ObjekatID, gLanguage)
            cws.Close()
            If Not sMessage = "" Then
                WarningMessage("sMessage:" & sMessage)
                Exit Sub
            End If
        Catch ex As Net.WebException
            cws.Abort()
            GlobalServiceMessage("HotelFakturePovezi-PopulateGridDnevnik", ex.ToString)
            Exit Sub
        Catch ex As Exception
            cws.Abort()
            WarningMessage(ex.ToString)
            Exit Sub
        End Try

        ' Only the first table of the returned DataSet is bound. The grid holds a reference to
        ' that table itself, which is why the DataSet can be disposed right after binding.
        GCDnevnik.DataSource = dstData.Tables(0)
        dstData.Dispose()
    End Sub

    Private Sub PopulateGridFakture()
        Dim dstData As DataSet

        Dim sMessage As String = ""
        Dim cws As New CloudHotel.CloudHotelClient()
        cws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cws.ClientCredentials.UserName.Password = gAutoLoginPassword
        cws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Try
            ' Invoices are filtered by the warehouse ID gHotel_SkladisteID, not by the hotel
            ' object ID used for visits.
            dstData = cws.FP_PopulateGridFakture(gFirmaGUID, gHotel_SkladisteID)
            cws.Close()
            If Not sMessage = "" Then
                WarningMessage("sMessage:" & sMessage)
                Exit Sub
            End If
        Catch ex As Net.WebException
            cws.Abort()
            GlobalServiceMessage("HotelFakturePovezi-PopulateGridDnevnik", ex.ToString)
            Exit Sub
        Catch ex As Exception
            cws.Abort()
            WarningMessage(ex.ToString)
            Exit Sub
        End Try

        GCFakture.DataSource = dstData.Tables(0)
        dstData.Dispose()
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    Private Sub btnPovezi_Click(sender As Object, e As EventArgs) Handles btnPovezi.Click
        ' Both IDs come from whichever rows currently have focus in their grids. A Nothing cell
        ' value converts to 0 under CInt, and that 0 is then sent to the service unchanged.
        Dim iPOSS_ID As Integer = CInt(GVDnevnik.GetFocusedRowCellValue(col_POSS_ID))
        Dim iRMZ_ID As Integer = CInt(GVFakture.GetFocusedRowCellValue(colRMZ_ID))

        Dim cws As New CloudHotel.CloudHotelClient()
        cws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        cws.ClientCredentials.UserName.Password = gAutoLoginPassword
        cws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))


        Dim RetVal As String = ""
        Try
            ' An empty return string means success. Any other text is shown as a warning, and the
            ' refresh and confirmation are skipped.
            RetVal = cws.FP_Povezi(gFirmaGUID, iPOSS_ID, iRMZ_ID)
            cws.Close()
            If Not RetVal = "" Then
                WarningMessage("RetVal:" & RetVal)
                Exit Sub
            End If
        Catch ex As Net.WebException
            cws.Abort()
            GlobalServiceMessage("HotelFakturePovezi-btnPovezi_Click", ex.ToString)
            Exit Sub
        Catch ex As Exception
            cws.Abort()
            WarningMessage(ex.ToString)
            Exit Sub
        End Try
        ' Only the visit grid is refreshed after linking, so the invoice grid keeps its current
        ' rows and focus.
        PopulateGridDnevnik()
        MsgBox("Povezano")
    End Sub

End Class
