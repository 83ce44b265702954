' Members of NarudzbeDobavZbirna that its other pieces use but none declares.
Imports System.IO

Partial Public Class NarudzbeDobavZbirna

    ''' <summary>
    ''' Restores the grid layout saved in putDoXML and the window's size, place and start position
    ''' (keys "UserID|FormName|Setting"); a missing setting leaves the designer values.
    ''' </summary>
    Private Sub LoadUserSettings()
        If Not File.Exists(putDoXML) Then Exit Sub
        GCSta.ForceInitialize()
        GVSta.RestoreLayoutFromXml(putDoXML)
        Try
            Me.StartPosition = GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|StartUp").Value1
            Me.ClientSize = New Size(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Size").Value2)
            Me.Location = New Point(GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value1, GetUser.UserSettings(GetUser.UserID & "|" & Me.Name.ToString & "|Location").Value2)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The layout options every screen's option box starts with, with this form's icons: LR(61)
    ''' save the layout (floppy), LR(62) back to the default (restore).
    ''' </summary>
    Private Sub PopulateComboOpcije()
        comboOpcije.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem(LR(61, -1), 0, 3))
        comboOpcije.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem(LR(62, -1), 1, 4))
    End Sub

#Region "Handlers"
    ''' <summary>
    ''' The option box: LR(61) keeps the grid's layout for the next opening (LoadUserSettings reads
    ''' it), LR(62) drops it so the designer's layout comes back; the choice is then cleared so it
    ''' can be made again.
    ''' </summary>
    Private Sub comboOpcije_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboOpcije.SelectedIndexChanged
        If isLoading Then Exit Sub
        Select Case comboOpcije.SelectedIndex
            Case 0
                GVSta.SaveLayoutToXml(putDoXML)
            Case 1
                If File.Exists(putDoXML) Then File.Delete(putDoXML)
        End Select
        isLoading = True
        comboOpcije.SelectedIndex = -1
        isLoading = False
    End Sub
    ''' <summary>
    ''' A line already ordered from a supplier (the ordered grid) opens in the ordering panel for a change
    ''' of its quantity and price: btnSnimiCjen then saves it as an edit (isNew False).
    ''' </summary>
    Private Sub IzmjeniNaruceno()
        If isArhivska OrElse gvNaruceno.FocusedRowHandle < 0 Then Exit Sub
        Dim red As DataRow = gvNaruceno.GetDataRow(gvNaruceno.FocusedRowHandle)
        If red Is Nothing Then Exit Sub
        isNew = False
        UpisivanjeCijene_I_Kolicine(CStr(GVSta.GetFocusedRowCellValue(colNAS_SIFRA)), CStr(red("NASX_DOBAV")), CDec(red("NASX_NC")), CDec(red("NASX_KOLICINA")), False)
    End Sub

    Private Sub GCNaruceno_DoubleClick(sender As Object, e As EventArgs) Handles GCNaruceno.DoubleClick
        If FaktureForm.KliknutRed(gvNaruceno, GCNaruceno) Then IzmjeniNaruceno()
    End Sub

    Private Sub gvNaruceno_KeyDown(sender As Object, e As KeyEventArgs) Handles gvNaruceno.KeyDown
        If e.KeyCode = Keys.Enter Then IzmjeniNaruceno()
    End Sub

    ''' <summary>How much of the focused ordered line each shop gets (NarudzbeDobavZbirnaNarKol).</summary>
    Private Sub cm2_PregledNarucenogPoProdavnici_Click(sender As Object, e As EventArgs) Handles cm2_PregledNarucenogPoProdavnici.Click
        If gvNaruceno.FocusedRowHandle < 0 Then Exit Sub
        Using f As New NarudzbeDobavZbirnaNarKol With {.myNasID = CInt(gvNaruceno.GetFocusedRowCellValue(colNAS_ID2)), .myDobav = CStr(gvNaruceno.GetFocusedRowCellValue(colNASX_DOBAV))}
            f.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Rejects what is left of the focused article, as the details dialog's Odbij does: the backlog
    ''' becomes rejected.
    ''' </summary>
    Private Sub cm3_OdbijSveKolicine_Click(sender As Object, e As EventArgs) Handles cm3_OdbijSveKolicine.Click
        If isArhivska OrElse GVSta.FocusedRowHandle < 0 Then Exit Sub
        Dim r As DataRow = GVSta.GetDataRow(GVSta.FocusedRowHandle)
        ShowYesNo(r("NAS_SIFRA") & " - " & r("ART_NAZIV"), "?", "", True)
        If gYesNo <> ENUM_YES_NO.YES Then Exit Sub
        Dim ws As New CloudRMServisi4.CloudRMServisi4Client
        ws.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
        Dim ok As Boolean
        Try
            ok = ws.ZbirneNar_OdbijSvuKolicinuJedneStavke(gFirmaGUID, myID, CInt(r("NAS_ID")), CStr(r("NAS_SIFRA")))
            ws.Close()
        Catch ex As Exception
            ws.Abort()
            GlobalServiceMessage("NarudzbeDobavZbirna-cm3_OdbijSveKolicine", ex.ToString)
            Exit Sub
        End Try
        If ok Then DetaljiNarudzbeCallback(NullToNula(r("NAS_PRENOS")), NullToNula(r("NAS_ODBIJENO")) + NullToNula(r("NAS_ZAOSTATAK")), 0D, CInt(r("NAS_ID")))
    End Sub

    ''' <summary>Closes the central-warehouse panel, as btnOtkazCjen closes the ordering panel.</summary>
    Private Sub btnOtkazSkladista_Click(sender As Object, e As EventArgs) Handles btnOtkazSkladista.Click
        gcOdredivanjeSkladistaCijena.Visible = False
    End Sub

    ''' <summary>
    ''' The central-warehouse panel's save, as CjenDobavBeldeliaForm's panel of the same controls saves its warehouse:
    ''' the chosen warehouse becomes the firm setting CD_CentralnoSklad that the screen reads on opening
    ''' (CentralnoSkladiste), is sent to the server (SnimiPromjeneFirmaSettings), and the lines are read again for it.
    ''' </summary>
    Private Sub btnSnimiSkladiste_Click(sender As Object, e As EventArgs) Handles btnSnimiSkladiste.Click
        If LookUpSkladista.EditValue Is Nothing Then
            WarningMessage("Molimo odaberite skladište!")
            Exit Sub
        End If
        CentralnoSkladiste = CInt(LookUpSkladista.EditValue)
        Dim kljuc As String = FirmaSettingsEnum.CD_.ToString & CENTRALNOSKLAD
        If FirmaSettings.Contains(kljuc) Then
            FirmaSettings(kljuc).Value1 = CStr(CentralnoSkladiste)
        Else
            FirmaSettings.Add(New classFirmaSettings With {.Naziv = kljuc, .Value1 = CStr(CentralnoSkladiste), .Value2 = "", .uBazi = 0}, kljuc)
        End If
        SnimiPromjeneFirmaSettings(0, kljuc)
        gcOdredivanjeSkladistaCijena.Visible = False
        PopulateGrid()
    End Sub
#End Region

End Class
