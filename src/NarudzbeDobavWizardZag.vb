' Shows two DevExpress grids: unprocessed baskets (rows keyed by RMZ_ID) in GVZag, and the lines
' of the single active consolidated order in GVAktivna. Checked baskets can start a new
' consolidated order or be added to the active one, and single baskets can be taken off it. The
' active order can also be closed, have its quantities refreshed, or be opened in other forms.
' Each service action builds a fresh CloudRMServisi4Client with the global auto-login credentials
' and endpoint, calls Close on success and Abort on exception. lblCode carries the active order id
' (NAZ_ID) between handlers, and most actions afterwards reload the grids from the server.
Imports System.ServiceModel
Imports DevExpress.Data

Public Class NarudzbeDobavWizardZag
    ''' <summary>
    ''' Check-mark helper attached to GVZag. It stays Nothing until PopulateGridNeobradjenihKorpi
    ''' first gets at least one table back, which is why btnNovaZbirna_Click tests for Nothing
    ''' before reading SelectedCount.
    ''' </summary>
    Private selektiranO As GridCheckMarkSelection
    ''' <summary>
    ''' Set once the check column has been built, so that later reloads of GVZag rebind data without
    ''' attaching a second selection column.
    ''' </summary>
    Private bDodaoCheck As Boolean = False

    Private Sub NarudzbeDobavWizardZag_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Captions are set first, and ButtonsEnabled runs last because it reads RowCount of both
        ' grids, which is only meaningful after both have been bound.
        Call Resursi()
        Call PopulateGridNeobradjenihKorpi()
        Call PopulateGridAktivne()
        Call ButtonsEnabled()
    End Sub

    ''' <summary>
    ''' Button states come only from the two grids' row counts. The second block runs after the
    ''' first and can override btnDodajUNarudzbu. Example: 3 unprocessed rows and 0 active rows sets
    ''' it True, then False, while btnNovaZbirna becomes True.
    ''' </summary>
    Private Sub ButtonsEnabled()
        If GVZag.RowCount > 0 Then
            btnDodajUNarudzbu.Enabled = True
        Else
            btnDodajUNarudzbu.Enabled = False
        End If

        If GVAktivna.RowCount > 0 Then
            btnNovaZbirna.Enabled = False
            btnNastaviZbirnu.Enabled = True
            btnZakljuciNarudzbu.Enabled = True
            btnUkloniNarudzbuJednu.Enabled = True
            btnPregled.Enabled = True
            btnOsvjeziKolicine.Enabled = True
        Else
            btnNovaZbirna.Enabled = True
            btnNastaviZbirnu.Enabled = False
            btnZakljuciNarudzbu.Enabled = False
            btnDodajUNarudzbu.Enabled = False
            btnUkloniNarudzbuJednu.Enabled = False
            btnPregled.Enabled = False
            btnOsvjeziKolicine.Enabled = False
        End If

    End Sub

    Private Sub Resursi()
        ' Texts come from LR by numeric key. The columns with suffix 2 reuse the same keys as
        ' their counterparts, so both grids show matching headers.
        Me.Text = LR(2809, -1) + " (Wizard)"
        lblTIP.Text = LR(3111, -1)
        colRMZ_SKLADISTE.Caption = LR(2107, -1)
        colSKL_NAZIV.Caption = LR(2107, -1)
        colRMZ_DOK.Caption = LR(369, -1)
        colRMZ_DATDOK.Caption = LR(261, -1)
        colPARTNERNAZIV.Caption = LR(495, -1)
        colRMZ_NAPOMENA.Caption = LR(290, -1)
        colPOS_STATUS.Caption = LR(462, -1)
        colRMZ_SKLADISTE2.Caption = LR(2107, -1)
        colSKL_NAZIV2.Caption = LR(2107, -1)
        colRMZ_DOK2.Caption = LR(369, -1)
        colRMZ_DATDOK2.Caption = LR(261, -1)
        colPARTNERNAZIV2.Caption = LR(495, -1)
        colRMZ_NAPOMENA2.Caption = LR(290, -1)
        xTP1.Text = LR(77, -1)
        xTP2.Text = LR(3113, -1)
        btnIzlaz.Text = LR(56, 0)
        btnUkloniNarudzbuJednu.Text = LR(3115, -1)
        btnNovaZbirna.Text = LR(3118, -1)
        btnNastaviZbirnu.Text = LR(3116, -1)
        btnDodajUNarudzbu.Text = LR(3114, -1)
        btnArhiva.Text = LR(3117, -1)
        btnZakljuciNarudzbu.Text = LR(1413, -1)
        ' These two captions are fixed literals rather than LR lookups.
        btnOsvjeziKolicine.Text = "Osvježi stavke"
        btnPregled.Text = "Pregled po dobavljačima"
    End Sub 'Resursi

    ''' <summary>
    ''' Loads the unprocessed baskets for the current firm and user and binds table 0 to GCZag. If
    ''' the service returns no tables, the grid is cleared.
    ''' </summary>
    Private Sub PopulateGridNeobradjenihKorpi()
        Dim dsRval As New DataSet("Narudzbe")
        Dim WService As New CloudRMServisi4.CloudRMServisi4Client
        'auth
        WService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        WService.ClientCredentials.UserName.Password = gAutoLoginPassword
        WService.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
        Try
            ' The service result replaces the empty DataSet created above. The client is closed
            ' before binding, so a binding error still lands in the Catch and calls Abort on an
            ' already closed client.
            dsRval = WService.ZbirneNar_PopulateGrid(gFirmaGUID, GetUser.UserID)
            WService.Close()
            '
            If dsRval.Tables.Count > 0 Then
                GCZag.DataSource = dsRval.Tables(0)
                If bDodaoCheck = False Then
                    ' The selection is built after DataSource is set, and only on the first
                    ' successful load. It sits at column 0 with a fixed 30-pixel width and no
                    ' filtering, so filters cannot hide the checks.
                    selektiranO = New GridCheckMarkSelection(Me.GVZag, False)
                    selektiranO.CheckMarkColumn.VisibleIndex = 0
                    selektiranO.CheckMarkColumn.Width = 30
                    selektiranO.CheckMarkColumn.OptionsColumn.FixedWidth = True
                    selektiranO.CheckMarkColumn.OptionsFilter.AllowAutoFilter = False
                    selektiranO.CheckMarkColumn.OptionsFilter.AllowFilter = False
                    bDodaoCheck = True
                End If
            Else
                GCZag.DataSource = Nothing
            End If

        Catch ex As Exception
            ' On failure the grid keeps whatever it showed before, and the channel is aborted
            ' instead of closed.
            GlobalServiceMessage("PopulateGridNeobradjenihKorpi", ex.ToString)
            WService.Abort()
        End Try
    End Sub 'PopulateGrid

    ''' <summary>
    ''' Loads the active consolidated order. Table 0 is expected to hold the header in row 0 and
    ''' table 1 the lines. Fewer than two tables means no active order.
    ''' </summary>
    Private Sub PopulateGridAktivne()
        Dim dsRval As New DataSet("Narudzbe")
        Dim WService As New CloudRMServisi4.CloudRMServisi4Client
        'auth
        WService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        WService.ClientCredentials.UserName.Password = gAutoLoginPassword
        WService.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
        Try
            dsRval = WService.ZbirneNar_PopulateGridAktivna(gFirmaGUID)
            WService.Close()

            If dsRval.Tables.Count > 1 Then

                GCAktivna.DataSource = dsRval.Tables(1)
                lblAktivnaNarudzba.Text = "Aktivna narudžba: " & dsRval.Tables(0).Rows(0)("NAZ_DOK")
                lblDatumAktivne.Text = "Datum narudžbe:" & dsRval.Tables(0).Rows(0)("NAZ_DATDOK")
                ' lblCode doubles as storage for the active order id. The other handlers read it
                ' back with IsNumeric and CInt.
                lblCode.Text = dsRval.Tables(0).Rows(0)("NAZ_ID")

            Else
                ' Clearing lblCode makes IsNumeric fail in the handlers that depend on an active
                ' order, so they do nothing.
                GCAktivna.DataSource = Nothing
                lblAktivnaNarudzba.Text = ""
                lblDatumAktivne.Text = ""
                lblCode.Text = ""
            End If
        Catch ex As Exception
            GlobalServiceMessage("ZbirneNarudzbe-PopulateGridAktivne", ex.ToString)
            WService.Abort()
        End Try
    End Sub 'PopulateGrid

    ''' <summary>
    ''' Builds two comma lists. currSelektRedKorpaID_ZBIRA holds only the checked baskets, while
    ''' currSelektRedKorpaID holds those plus every basket already on the active order. Example:
    ''' checked 5 and 9 with 2 already active gives "5,9" and "5,9,2".
    ''' </summary>
    Private Sub btnDodajUNarudzbu_Click(sender As Object, e As EventArgs) Handles btnDodajUNarudzbu.Click
        'upisao stavku u bazu
        Dim brojselektiranih = selektiranO.SelectedCount
        If brojselektiranih = 0 Then
            WarningMessage(LR(175, -1)) 'NISTE SELEKTIRALI NISTA!
            Exit Sub
        End If
        Dim red As DataRow
        Dim redID As Integer
        Dim currSelektRedKorpaID As String = ""
        Dim currSelektRedKorpaID_ZBIRA As String = ""
        Dim bUspioDodavanje As Boolean
        Dim helperBoo As Object = Nothing
        ' Walks GVZag's rows and reads the helper's unbound "CheckMarkSelection" field by name.
        ' Rows where it is Nothing are skipped.
        For redID = 0 To GVZag.RowCount - 1
            red = GVZag.GetDataRow(redID)

            'dodavan varijabla
            helperBoo = GVZag.GetRowCellValue(redID, "CheckMarkSelection")
            If Not helperBoo Is Nothing Then
                If CBool(helperBoo) Then
                    ' The empty check keeps the list free of a leading comma.
                    If String.IsNullOrEmpty(currSelektRedKorpaID) Then
                        currSelektRedKorpaID = red("RMZ_ID")
                    Else 'There are previously selected rows
                        currSelektRedKorpaID = currSelektRedKorpaID & "," & red("RMZ_ID")
                    End If
                End If 'CBool(helperBoo)

            End If 'Not helperBoo Is Nothing
        Next 'redID
        ' Snapshot of the checked-only list, taken before the active order's IDs are appended
        ' below.
        currSelektRedKorpaID_ZBIRA = currSelektRedKorpaID
        For i = 0 To GVAktivna.RowCount() - 1
            If String.IsNullOrEmpty(currSelektRedKorpaID) Then
                currSelektRedKorpaID = GVAktivna.GetRowCellValue(i, colRMZ_ID2)
            Else 'There are previously selected rows
                currSelektRedKorpaID = currSelektRedKorpaID & "," & GVAktivna.GetRowCellValue(i, colRMZ_ID2)
            End If
        Next
        ' Stays True unless the service call returns False. Every exception or offline path exits
        ' before the check below.
        bUspioDodavanje = True
        Dim WService As New CloudRMServisi4.CloudRMServisi4Client
        'auth
        WService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        WService.ClientCredentials.UserName.Password = gAutoLoginPassword
        WService.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Try
                If IsNumeric(Me.lblCode.Text) Then
                    ' Needs a numeric active order id. The service receives the new baskets, the
                    ' combined list and that id.
                    bUspioDodavanje = WService.ZbirneNar_DodajJednuNarudzbuNaZbirnu(gFirmaGUID, currSelektRedKorpaID_ZBIRA, currSelektRedKorpaID, CInt(Me.lblCode.Text))
                    WService.Close()
                Else
                    WarningMessage("Morate imati aktivnu zbirnu narudžbu!")
                    Exit Sub
                End If
            Catch ex As Exception
                GlobalServiceMessage("ZbirneNarudzbe-DodajNarudzbu", ex.ToString)
                WService.Abort()
                Exit Sub
            End Try
        Else
            OpcijaNijeDostupnaUOffLine()
            Exit Sub
        End If
        If bUspioDodavanje = False Then
            WarningMessage("Greška prilikom dodavanja narudzbe!")
            Exit Sub
        End If

        ' Both grids are reloaded so the screen matches server state after the add.
        Call PopulateGridNeobradjenihKorpi()
        Call PopulateGridAktivne()
        Call OKMessage("Zbirna narudžba osvježena!" & vbNewLine & "Pregledajte nove tražene količine!")
    End Sub

    Private Sub btnIzlaz_Click(sender As Object, e As EventArgs) Handles btnIzlaz.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Starts a new consolidated order from the checked baskets only, dated with today's short date
    ''' via FMDT.
    ''' </summary>
    Private Sub btnNovaZbirna_Click(sender As Object, e As EventArgs) Handles btnNovaZbirna.Click
        Dim helperBoo As Object = Nothing
        Dim red As DataRow
        ' selektiranO may still be Nothing if the first load returned no tables, so that case is
        ' counted as zero checked.
        Dim brojselektiranih = If(selektiranO Is Nothing, 0, selektiranO.SelectedCount)

        If brojselektiranih = 0 Then
            WarningMessage(LR(175, -1)) 'NISTE SELEKTIRALI NISTA!
            Exit Sub
        End If
        Dim currSelektRedKorpaID As String = ""
        For redID = 0 To GVZag.RowCount - 1
            red = GVZag.GetDataRow(redID)
            helperBoo = GVZag.GetRowCellValue(redID, "CheckMarkSelection")
            If Not helperBoo Is Nothing Then
                If CBool(helperBoo) Then
                    If String.IsNullOrEmpty(currSelektRedKorpaID) Then
                        currSelektRedKorpaID = red("RMZ_ID")
                    Else 'There are previously selected rows
                        currSelektRedKorpaID = currSelektRedKorpaID & "," & red("RMZ_ID")
                    End If
                End If
            End If
        Next

        'insert!
        Dim WService As New CloudRMServisi4.CloudRMServisi4Client
        'auth
        WService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        WService.ClientCredentials.UserName.Password = gAutoLoginPassword
        WService.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
        ' Stays 0 when offline or when the call throws, so no edit form opens. The grids are still
        ' reloaded and the buttons recomputed.
        Dim iNewID As Integer = 0
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Try
                iNewID = WService.ZbirneNar_NovaNarudzba(gFirmaGUID, FMDT(Now, DateFormat.ShortDate), currSelektRedKorpaID)
                WService.Close()
            Catch ex As Exception
                GlobalServiceMessage("ZbirneNarudzbe-NovaNarudzba", ex.ToString)
                WService.Abort()
            End Try
        Else
            OpcijaNijeDostupnaUOffLine()
        End If

        ' A nonzero id from the service opens that order in NarudzbeDobavZbirna under the same MDI
        ' parent.
        If iNewID <> 0 Then
            'prebaci u EDIT mode ( OpenDocument )
            Dim thisForm = New NarudzbeDobavZbirna()
            thisForm.MdiParent = Me.MdiParent
            thisForm.myID = iNewID
            thisForm.Show()
        End If

        Call PopulateGridNeobradjenihKorpi()
        Call PopulateGridAktivne()
        ' Button states are recomputed because a new order changes GVAktivna's row count.
        Call ButtonsEnabled()

    End Sub

    ''' <summary>
    ''' Works only when a row is focused (handle &gt;= 0). It builds the list of active baskets that
    ''' remain after removing the focused one. Example: active 2, 5 and 9 with 5 focused gives
    ''' "2,9".
    ''' </summary>
    Private Sub btnUkloniNarudzbuJednu_Click(sender As Object, e As EventArgs) Handles btnUkloniNarudzbuJednu.Click
        'delete
        If GVAktivna.FocusedRowHandle >= 0 Then
            Dim iRMZ_ID As Integer = GVAktivna.GetFocusedRowCellValue(colRMZ_ID2)
            Dim bUspioBrisanje = True
            Dim currSelektRedKorpaID As String = ""

            For i = 0 To GVAktivna.RowCount() - 1
                ' Late-bound comparison of the cell value against the focused RMZ_ID, so every row
                ' with that same id is left out of the list.
                If GVAktivna.GetRowCellValue(i, colRMZ_ID2) <> iRMZ_ID Then
                    If String.IsNullOrEmpty(currSelektRedKorpaID) Then
                        currSelektRedKorpaID = GVAktivna.GetRowCellValue(i, colRMZ_ID2)
                    Else 'There are previously selected rows
                        currSelektRedKorpaID = currSelektRedKorpaID & "," & GVAktivna.GetRowCellValue(i, colRMZ_ID2)
                    End If
                End If
            Next
            Dim sPoruka As String = ""
            Dim WService As New CloudRMServisi4.CloudRMServisi4Client
            'auth
            WService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            WService.ClientCredentials.UserName.Password = gAutoLoginPassword
            WService.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
            If gOnlineOffLine = OnlineOffLine.OnLine Then
                Try
                    ' Any text in sPoruka after the call is shown as a warning, even when the call
                    ' reports success.
                    bUspioBrisanje = WService.ZbirneNar_SkiniJednuNarudzbuIzZbirne(gFirmaGUID, currSelektRedKorpaID, iRMZ_ID, sPoruka)
                    WService.Close()
                    If Not String.IsNullOrEmpty(sPoruka) Then
                        WarningMessage(sPoruka)
                    End If
                Catch ex As Exception
                    GlobalServiceMessage("ZbirneNarudzbe-SkiniNarudzbuSaAktivne", ex.ToString)
                    WService.Abort()
                    ' An exception is treated as a failed removal, so the generic warning follows
                    ' the service message.
                    bUspioBrisanje = False
                End Try
            Else
                OpcijaNijeDostupnaUOffLine()
                Exit Sub
            End If
            If bUspioBrisanje = False Then
                WarningMessage("Greška prilikom skidanja narudžbe!")
                Exit Sub
            End If

            ' Only the active grid is reloaded here, not the unprocessed baskets.
            Call PopulateGridAktivne()
            OKMessage("Osvježena aktivna zbirna narudžba!" & vbNewLine & "Pregledajte nove tražene količine.")
        End If
    End Sub

    Private Sub btnNastaviZbirnu_Click(sender As Object, e As EventArgs) Handles btnNastaviZbirnu.Click
        ' Opens the current active order for editing (isArhivska False), only when lblCode holds a
        ' numeric id.
        If IsNumeric(Me.lblCode.Text) Then
            Dim thisForm = New NarudzbeDobavZbirna()
            thisForm.isArhivska = False
            thisForm.MdiParent = Me.MdiParent
            thisForm.myID = CInt(Me.lblCode.Text)
            thisForm.Show()
        End If
    End Sub

    Private Sub btnArhiva_Click(sender As Object, e As EventArgs) Handles btnArhiva.Click
        ' The archive form is opened without any id.
        Dim thisForm = New NarudzbeZbirnaArhiva()
        thisForm.MdiParent = Me.MdiParent
        thisForm.Show()
    End Sub

    ''' <summary>
    ''' Closes the active order. An empty reply means success. A reply starting with "NEDOSTAJE" is
    ''' parsed and shown as a list, and any other text is shown as a warning with the order left
    ''' active.
    ''' </summary>
    Private Sub btnZakljuciNarudzbu_Click(sender As Object, e As EventArgs) Handles btnZakljuciNarudzbu.Click
        Dim sPoruka As String = ""
        Dim WService As New CloudRMServisi4.CloudRMServisi4Client
        'auth
        WService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        WService.ClientCredentials.UserName.Password = gAutoLoginPassword
        WService.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
        If gOnlineOffLine = OnlineOffLine.OnLine Then
            Try
                sPoruka = WService.ZbirneNar_ZakljuciNarudzbu(gFirmaGUID, CInt(Me.lblCode.Text))
                WService.Close()

                If Not String.IsNullOrEmpty(sPoruka) Then
                    If sPoruka.StartsWith("NEDOSTAJE") Then
                        ' Substring(10) skips the nine-letter prefix plus the character after it
                        ' before parsing the rest.
                        Dim sParsiraniSeparator = ParsirajCloudOdgovor(sPoruka.Substring(10))
                        MyNotePad(sParsiraniSeparator)
                    Else
                        WarningMessage(sPoruka)
                    End If

                Else
                    ' The grid is emptied before ButtonsEnabled runs, so RowCount is 0 and only
                    ' starting a new consolidated order stays enabled.
                    GCAktivna.DataSource = Nothing
                    Call ButtonsEnabled()
                    lblAktivnaNarudzba.Text = ""
                    lblDatumAktivne.Text = ""
                    lblCode.Text = ""
                End If

            Catch ex As Exception
                GlobalServiceMessage("ZbirneNarudzbe-ZakljuciNarudzbu", ex.ToString)
                WService.Abort()
            End Try
        Else
            OpcijaNijeDostupnaUOffLine()
        End If
    End Sub

    ''' <summary>
    ''' Asks the server to refresh quantities on the active order. Neither grid is reloaded
    ''' afterwards, and any returned text is shown as a warning.
    ''' </summary>
    Private Sub btnOsvjeziKolicine_Click(sender As Object, e As EventArgs) Handles btnOsvjeziKolicine.Click
        If IsNumeric(Me.lblCode.Text) Then
            Dim sPoruka As String = ""

            Dim WService As New CloudRMServisi4.CloudRMServisi4Client
            'auth
            WService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            WService.ClientCredentials.UserName.Password = gAutoLoginPassword
            WService.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMServisi4"))
            If gOnlineOffLine = OnlineOffLine.OnLine Then
                Try
                    sPoruka = WService.ZbirneNar_OsvjeziPostojeceKolicine(gFirmaGUID, CInt(Me.lblCode.Text))
                    WService.Close()
                    If Not String.IsNullOrEmpty(sPoruka) Then
                        WarningMessage(sPoruka)
                    End If
                Catch ex As Exception
                    GlobalServiceMessage("ZbirneNarudzbe-osvjeziKolicine", ex.ToString)
                    WService.Abort()
                End Try
            Else
                OpcijaNijeDostupnaUOffLine()
            End If
        End If

    End Sub

    Private Sub btnPregled_Click(sender As Object, e As EventArgs) Handles btnPregled.Click
        ' Opens the per-supplier view for the active order id held in lblCode.
        If IsNumeric(Me.lblCode.Text) Then
            'prebaci u EDIT mode ( OpenDocument )
            Dim thisForm = New NarudzbeDobavWizardPregled()
            thisForm.MdiParent = Me.MdiParent
            thisForm.myNAZID = CInt(Me.lblCode.Text)
            thisForm.Show()
        End If
    End Sub
End Class
