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

    ''' <summary>
    ''' The service code of the other-services panel: a known article shows its name, an unknown one
    ''' opens the article list to pick from (a leading "-" searches by name), as the partner field does.
    ''' </summary>
    Private Sub txtSifra_LostFocus(sender As Object, e As EventArgs) Handles txtSifra.LostFocus
        If txtSifra.Text = "" Then
            lbnSifra.Text = ""
            Exit Sub
        End If
        Using art As New classArtikal(txtSifra.Text)
            lbnSifra.Text = art.Naziv
        End Using
        If lbnSifra.Text <> "" Then Exit Sub
        Dim frm As New ArtikliForm
        frm.VrstaPoziva = If(txtSifra.Text.StartsWith("-"), VrstaPozivaEnum.Naziv, VrstaPozivaEnum.Sifra)
        frm.SetArtikalCallBack = AddressOf ArtikalCallBack
        frm.PosiljalacVrijednost = txtSifra.Text
        If frm.ShowDialog(Me) <> DialogResult.OK Then
            txtSifra.Text = ""
            lbnSifra.Text = ""
        End If
        frm.Close()
    End Sub

    Private Sub ArtikalCallBack(ByVal Sifra As String, ByVal Naziv As String, ByVal Vrsta As Short)
        txtSifra.Text = Sifra
        lbnSifra.Text = Naziv
    End Sub

    ''' <summary>The alert panel over its grid, as LockOstale shows the other services' panel (Novi saves, Izmjeni cancels).</summary>
    Private Sub LockAlerti(Ulaz As Boolean)
        GPAlerti.Visible = Ulaz
        cmdNoviAlert.Text = If(Ulaz, LR(162, 0), LR(157, 0))
        cmdIzmjeniAlert.Text = If(Ulaz, LR(15, 0), LR(158, 0))
        btnPrintaj.Enabled = Not Ulaz
        btnIzlaz.Enabled = Not Ulaz
    End Sub

    ''' <summary>The focused alert of the contract in the panel.</summary>
    Private Sub IzmjeniAlert()
        If GVAlerti.FocusedRowHandle < 0 Then Exit Sub
        MyAlertID = NullToInt32(GVAlerti.GetFocusedRowCellValue(colAL_ID))
        deAlertiDatum.EditValue = GVAlerti.GetFocusedRowCellValue(colAL_DATUM)
        txtAlertTekst.Text = NullToPrazno(GVAlerti.GetFocusedRowCellValue(colAL_TEKST))
        ceAlertAktivno.Checked = CBool(NullToNesto(GVAlerti.GetFocusedRowCellValue(colAL_AKTIVNO), "False"))
        isNewAlert = False
        LockAlerti(True)
        deAlertiDatum.Focus()
    End Sub

    ''' <summary>
    ''' Saves the panel's alert of the contract (MyID) through CloudReal.Ugovori_Snimi_Alerti (new when
    ''' isNewAlert), its grid's columns and the contract id (AL_UG_ID, as the other services send
    ''' OU_UG_ID), then reloads the alerts and closes the panel. A date and a text are needed.
    ''' </summary>
    Private Sub SnimiAlert()
        If deAlertiDatum.EditValue Is Nothing OrElse txtAlertTekst.Text.Trim = "" Then
            WarningMessage(LR(176, -1) + vbNewLine + " - " + If(deAlertiDatum.EditValue Is Nothing, lblAlertiDatum.Text, lblAlertTekst.Text) + vbNewLine + vbNewLine + LR(352, -1))
            Exit Sub
        End If
        Dim dt As New DataTable("DT")
        dt.Columns.Add("AL_ID", GetType(Integer))
        dt.Columns.Add("AL_UG_ID", GetType(Integer))
        dt.Columns.Add("AL_DATUM", GetType(Date))
        dt.Columns.Add("AL_TEKST", GetType(String))
        dt.Columns.Add("AL_AKTIVNO", GetType(Boolean))
        dt.Rows.Add(MyAlertID, MyID, CDate(deAlertiDatum.EditValue), txtAlertTekst.Text.Trim, ceAlertAktivno.Checked)
        Dim DS As New DataSet("DS")
        DS.Tables.Add(dt)
        Dim retStr As String = ""
        Dim ws As CloudRealEstate.CloudRealClient = KlijentReal()
        Try
            ws.Ugovori_Snimi_Alerti(gFirmaGUID, DS, isNewAlert, retStr)
            ws.Close()
            If retStr <> "" Then GlobalServiceMessage("RealUgovor_Snimi_Alerti", retStr)
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("RealUgovor_Snimi_Alerti", ex.ToString)
        End Try
        Sviraj("STAVKA")
        PopulateGridAlerti()
        LockAlerti(False)
        DS.Dispose()
    End Sub

    Private Sub cmdNoviAlert_Click(sender As Object, e As EventArgs) Handles cmdNoviAlert.Click
        If GPAlerti.Visible Then
            SnimiAlert()
            Exit Sub
        End If
        MyAlertID = 0
        deAlertiDatum.EditValue = Today
        txtAlertTekst.Text = ""
        ceAlertAktivno.Checked = True
        isNewAlert = True
        LockAlerti(True)
        deAlertiDatum.Focus()
    End Sub

    Private Sub cmdIzmjeniAlert_Click(sender As Object, e As EventArgs) Handles cmdIzmjeniAlert.Click
        If GPAlerti.Visible Then
            LockAlerti(False)
        Else
            IzmjeniAlert()
        End If
    End Sub

    Private Sub GVAlerti_KeyDown(sender As Object, e As KeyEventArgs) Handles GVAlerti.KeyDown
        If e.KeyCode = Keys.Enter Then IzmjeniAlert()
    End Sub

    Private Sub GVAlerti_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GVAlerti.RowClick
        If e.Button = MouseButtons.Left AndAlso e.Clicks >= 2 AndAlso e.RowHandle >= 0 Then IzmjeniAlert()
    End Sub

End Class
