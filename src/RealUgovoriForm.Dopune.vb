' Members of RealUgovoriForm that its other pieces use but none declares.

Partial Public Class RealUgovoriForm

    ''' <summary>
    ''' Opens the focused other service (GWOstale) of the contract for a change: its row from
    ''' CloudReal.Ugovori_Load_Ostale into the panel, as IzmjeniPoslovni does for premises.
    ''' </summary>
    Private Sub IzmjeniOstale()
        Dim nId As Integer = NullToInt32(GWOstale.GetRowCellValue(GWOstale.FocusedRowHandle, cou_ID))
        If nId = 0 Then Exit Sub
        ClearOstale()
        LockOstale(True)
        isNewOstale = False
        MyOstaleID = nId
        Dim retStr As String = ""
        Dim ws As CloudRealEstate.CloudRealClient = KlijentReal()
        Try
            Dim tbl As DataTable = ws.Ugovori_Load_Ostale(gFirmaGUID, MyOstaleID, gLanguage, retStr).Tables(0)
            ws.Close()
            If retStr <> "" Then GlobalServiceMessage("LoadOstale", retStr)
            For Each r As DataRow In tbl.Rows
                txtSifra.Text = NullToPrazno(r("OU_ART_SIFRA"))
                Using art As New classArtikal(txtSifra.Text)
                    lbnSifra.Text = art.Naziv
                End Using
                ceIznos.EditValue = FormatNumber(NullToNula(r("OU_IZNOS")), 2)
                cboVrstaFakturisanja2.EditValue = NullToInt16(r("OU_VRSTAFAKTURISANJAID"))
            Next
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("LoadOstale", ex.ToString)
        End Try
        txtSifra.Focus()
    End Sub

    ''' <summary>
    ''' Saves the panel's other service of the contract (MyID) through CloudReal.Ugovori_Snimi_Ostale
    ''' (new when isNewOstale), then reloads the contract's other services and closes the panel, as
    ''' SnimiPoslovni does for premises. The service (article code) is needed.
    ''' </summary>
    Private Sub SnimiOstale()
        If txtSifra.Text.Trim = "" Then
            WarningMessage(LR(176, -1) + vbNewLine + " - " + lblSifra.Text + vbNewLine + vbNewLine + LR(352, -1))
            txtSifra.Focus()
            Exit Sub
        End If
        Dim dt As New DataTable("DT")
        dt.Columns.Add("OU_ID", GetType(Integer))
        dt.Columns.Add("OU_UG_ID", GetType(Integer))
        dt.Columns.Add("OU_ART_SIFRA", GetType(String))
        dt.Columns.Add("OU_IZNOS", GetType(Decimal))
        dt.Columns.Add("OU_VRSTAFAKTURISANJAID", GetType(Short))
        dt.Rows.Add(MyOstaleID, MyID, txtSifra.Text.Trim, NullToNula(ceIznos.EditValue), NullToInt16(cboVrstaFakturisanja2.EditValue))
        Dim DS As New DataSet("DS")
        DS.Tables.Add(dt)
        Dim retStr As String = ""
        Dim ws As CloudRealEstate.CloudRealClient = KlijentReal()
        Try
            ws.Ugovori_Snimi_Ostale(gFirmaGUID, DS, isNewOstale, retStr)
            ws.Close()
            If retStr <> "" Then GlobalServiceMessage("RealUgovor_Snimi_Ostale", retStr)
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("RealUgovor_Snimi_Ostale", ex.ToString)
        End Try
        Sviraj("STAVKA")
        Dim sMessage As String = ""
        ws = KlijentReal()
        Try
            GCOstale.DataSource = ws.Ugovori_PopulateGrid_Ostale(gFirmaGUID, MyID, gLanguage, sMessage).Tables(0)
            ws.Close()
            If sMessage <> "" Then GlobalServiceMessage("RealUgovor_PopulateGrid_Ostale", sMessage)
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("RealUgovor_PopulateGrid_Ostale", ex.ToString)
        End Try
        LockOstale(False)
        DS.Dispose()
    End Sub

    Private Shared Function KlijentReal() As CloudRealEstate.CloudRealClient
        Dim ws As New CloudRealEstate.CloudRealClient()
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudReal"))
        Return ws
    End Function

End Class
