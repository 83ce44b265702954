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

#Region "Eurostat i dokumenti"

    ''' <summary>The Eurostat panel over its grid: the buttons turn to save and cancel, as for the alerts.</summary>
    Private Sub LockEurostat(Ulaz As Boolean)
        GPEurostat.Visible = Ulaz
        cmdNoviEurostat.Text = If(Ulaz, LR(162, 0), LR(157, 0))
        cmdIzmjeniEurostat.Text = If(Ulaz, LR(15, 0), LR(158, 0))
        btnPrintaj.Enabled = Not Ulaz
        btnIzlaz.Enabled = Not Ulaz
    End Sub

    ''' <summary>The focused Eurostat amount of the contract in the panel.</summary>
    Private Sub IzmjeniEurostat()
        If GVEurostat.FocusedRowHandle < 0 Then Exit Sub
        MyEurostatID = NullToInt32(GVEurostat.GetFocusedRowCellValue(colUGE_ID))
        deEurostatDatum.EditValue = GVEurostat.GetFocusedRowCellValue(colUGE_DATUM)
        ceEurostatIznos.EditValue = NullToNula(GVEurostat.GetFocusedRowCellValue(colUGE_IZNOS))
        isNewEurostat = False
        LockEurostat(True)
        deEurostatDatum.Focus()
    End Sub

    ''' <summary>
    ''' Saves the panel's Eurostat amount of the contract (MyID) through CloudReal.Ugovori_Snimi_EuroStat
    ''' (new when isNewEurostat): its grid's columns and the contract id (UGE_UG_ID, as the alerts send
    ''' AL_UG_ID); then the amounts are read again and the panel closes. A date is needed.
    ''' </summary>
    Private Sub SnimiEurostat()
        If deEurostatDatum.EditValue Is Nothing Then
            WarningMessage(LR(176, -1) + vbNewLine + " - " + lblEurostatDatum.Text + vbNewLine + vbNewLine + LR(352, -1))
            Exit Sub
        End If
        Dim dt As New DataTable("DT")
        dt.Columns.Add("UGE_ID", GetType(Integer))
        dt.Columns.Add("UGE_UG_ID", GetType(Integer))
        dt.Columns.Add("UGE_DATUM", GetType(Date))
        dt.Columns.Add("UGE_IZNOS", GetType(Decimal))
        dt.Rows.Add(MyEurostatID, MyID, CDate(deEurostatDatum.EditValue), NullToNula(ceEurostatIznos.EditValue))
        Using DS As New DataSet("DS")
            DS.Tables.Add(dt)
            Dim odgovor As String = ""
            Dim ws As CloudRealEstate.CloudRealClient = KlijentReal()
            Try
                ws.Ugovori_Snimi_EuroStat(gFirmaGUID, DS, isNewEurostat, odgovor)
                ws.Close()
            Catch ex As Exception
                ws.Abort()
                odgovor = ex.ToString
            End Try
            If odgovor <> "" Then GlobalServiceMessage("RealUgovor_Snimi_EuroStat", odgovor)
        End Using
        Sviraj("STAVKA")
        PopulateGridEuroStat()
        LockEurostat(False)
    End Sub

    Private Sub cmdNoviEurostat_Click(sender As Object, e As EventArgs) Handles cmdNoviEurostat.Click
        If GPEurostat.Visible Then
            SnimiEurostat()
            Exit Sub
        End If
        MyEurostatID = 0
        deEurostatDatum.EditValue = Today
        ceEurostatIznos.EditValue = FormatNumber(0, 2)
        isNewEurostat = True
        LockEurostat(True)
        deEurostatDatum.Focus()
    End Sub

    Private Sub cmdIzmjeniEurostat_Click(sender As Object, e As EventArgs) Handles cmdIzmjeniEurostat.Click
        If GPEurostat.Visible Then
            LockEurostat(False)
        Else
            IzmjeniEurostat()
        End If
    End Sub

    Private Sub GVEurostat_KeyDown(sender As Object, e As KeyEventArgs) Handles GVEurostat.KeyDown
        If e.KeyCode = Keys.Enter Then IzmjeniEurostat()
    End Sub

    Private Sub GVEurostat_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GVEurostat.RowClick
        If e.Button = MouseButtons.Left AndAlso e.Clicks >= 2 AndAlso e.RowHandle >= 0 Then IzmjeniEurostat()
    End Sub

    ''' <summary>A file added to the contract's documents (classDocumentManager.Browse, the contracts' folder DOCPARENT.Ugovori), then the list again.</summary>
    Private Sub cmdNoviDok_Click(sender As Object, e As EventArgs) Handles cmdNoviDok.Click
        If GView.FocusedRowHandle < 0 Then Exit Sub
        Dim odgovor As String = classDocumentManager.Browse(DOCPARENT.Ugovori, CInt(GView.GetRowCellValue(GView.FocusedRowHandle, col_UgovorID)), String.Empty)
        If odgovor.StartsWith("ERROR:") Then WarningMessage(odgovor)
        PopulateGridDokumenti()
    End Sub

    ''' <summary>The focused document of the contract opens ("Folder/Ime", as the document manager opens them).</summary>
    Private Sub OtvoriDokument()
        If GVDokumenti.FocusedRowHandle < 0 Then Exit Sub
        classDocumentManager.Open(NullToPrazno(GVDokumenti.GetFocusedRowCellValue(colDirektorij)) & "/" & NullToPrazno(GVDokumenti.GetFocusedRowCellValue(colNaziv)))
    End Sub

    Private Sub GVDokumenti_KeyDown(sender As Object, e As KeyEventArgs) Handles GVDokumenti.KeyDown
        If e.KeyCode = Keys.Enter Then OtvoriDokument()
    End Sub

    Private Sub GVDokumenti_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GVDokumenti.RowClick
        If e.Button = MouseButtons.Left AndAlso e.Clicks >= 2 AndAlso e.RowHandle >= 0 Then OtvoriDokument()
    End Sub
#End Region

End Class
