' Fills the lookup editors of the visit form and handles its auxiliary buttons. Partner and
' country lists come from copies of in-memory caches, while events, services, rooms, types and
' categories are fetched from the CloudHotel service. Each service call follows one pattern: a new
' client gets the global auto-login credentials and endpoint, is closed after a normal return, and
' is aborted on any exception, leaving the editor unchanged. Before binding, source columns are
' renamed to VM and DM, because every lookup here refers to its columns by those names. The
' History and Folio buttons pick the partner from the guest, firm or agency editor, in that order.
Imports DevExpress.XtraScheduler
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraGrid
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Partial Public Class PosjeteSingleWin
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Binds one partner table to the firm, agency and guest lookups. Each column named below must
    ''' exist in the partner cache.
    ''' </summary>
    Private Sub PopulateRepositoryFirme()
        Dim dTable As New System.Data.DataTable
        ' Copy is needed because the renames below would otherwise change the column names of the
        ' shared cache itself.
        dTable = classPartneri.cachePartneri.Copy
        ' P_SIFRA becomes the value column VM and P_NAZIV the display column DM, matching the
        ' column names used for all three views.
        dTable.Columns("P_SIFRA").ColumnName = "VM"
        dTable.Columns("P_NAZIV").ColumnName = "DM"
        gboFirma.Properties.DataSource = dTable
        gboFirma.Properties.View.Columns("VM").Caption = LR(181)
        gboFirma.Properties.View.Columns("VM").Width = 100
        gboFirma.Properties.View.Columns("DM").Caption = LR(251)
        gboFirma.Properties.View.Columns("DM").Width = 200
        gboFirma.Properties.View.Columns("P_KONTAKTOSOBA").Caption = LR(289)
        gboFirma.Properties.View.Columns("P_KONTAKTOSOBA").Width = 100
        gboFirma.Properties.View.Columns("P_TEL").Caption = LR(274)
        gboFirma.Properties.View.Columns("P_TEL").Width = 100
        gboFirma.Properties.View.Columns("P_EMAIL").Caption = LR(277)
        gboFirma.Properties.View.Columns("P_EMAIL").Width = 100

        ' The agency and guest lookups receive the same table instance as the firm lookup, so all
        ' three show identical rows.
        gboAgencija.Properties.DataSource = dTable
        gboAgencija.Properties.View.Columns("VM").Caption = LR(181)
        gboAgencija.Properties.View.Columns("VM").Width = 100
        gboAgencija.Properties.View.Columns("DM").Caption = LR(251)
        gboAgencija.Properties.View.Columns("DM").Width = 200
        gboAgencija.Properties.View.Columns("P_KONTAKTOSOBA").Caption = LR(289)
        gboAgencija.Properties.View.Columns("P_KONTAKTOSOBA").Width = 100
        gboAgencija.Properties.View.Columns("P_TEL").Caption = LR(274)
        gboAgencija.Properties.View.Columns("P_TEL").Width = 100
        gboAgencija.Properties.View.Columns("P_EMAIL").Caption = LR(277)
        gboAgencija.Properties.View.Columns("P_EMAIL").Width = 100

        gboGost.Properties.DataSource = dTable
        gboGost.Properties.View.Columns("VM").Caption = LR(181)
        gboGost.Properties.View.Columns("VM").Width = 100
        gboGost.Properties.View.Columns("DM").Caption = LR(251)
        gboGost.Properties.View.Columns("DM").Width = 200
        gboGost.Properties.View.Columns("P_KONTAKTOSOBA").Caption = LR(289)
        gboGost.Properties.View.Columns("P_KONTAKTOSOBA").Width = 100
        gboGost.Properties.View.Columns("P_TEL").Caption = LR(274)
        gboGost.Properties.View.Columns("P_TEL").Width = 100
        gboGost.Properties.View.Columns("P_EMAIL").Caption = LR(277)
        gboGost.Properties.View.Columns("P_EMAIL").Width = 100

        dTable.Dispose()
    End Sub

    ''' <summary>
    ''' Loads events into gboDogadjaj. ErrorMsg is filled by the service call; a non-empty value is
    ''' shown as a warning and the method returns before the editor is touched.
    ''' </summary>
    Private Sub PopulateRepositoryEvents()
        Dim ErrorMsg As String = ""
        Dim dTable As System.Data.DataTable
        Dim Col As LookUpColumnInfo

        ' A new client per call, authenticated with the global auto-login user and pointed at the
        ' endpoint that Get_BL_Service_URI returns for CloudHotel.
        Dim myService As New CloudHotel.CloudHotelClient
        myService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myService.ClientCredentials.UserName.Password = gAutoLoginPassword
        myService.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Try
            ' The first table is taken from the result; Close runs only if the call returned
            ' without throwing.
            dTable = myService.Events_PopulateGrid(gFirmaGUID, gHotel_ObjekatID, "", ErrorMsg).Tables(0)
            myService.Close()

            If ErrorMsg <> "" Then
                WarningMessage(ErrorMsg)
                Exit Sub
            End If

        Catch wex As Net.WebException
            myService.Abort()
            GlobalServiceMessage("PosjeteSingleWin-PopulateRepositoryEvents", wex.ToString)
            Exit Sub
        Catch ex As Exception
            myService.Abort()
            WarningMessage(ex.ToString)
            Exit Sub
        End Try

        ' The data source and column list are cleared first, so calling this again replaces the
        ' single DM column instead of adding another.
        gboDogadjaj.Properties.DataSource = Nothing
        gboDogadjaj.Properties.Columns.Clear()
        dTable.Columns("POG_ID").ColumnName = "VM"
        dTable.Columns("POG_NAZIV").ColumnName = "DM"

        gboDogadjaj.Properties.DataSource = dTable
        gboDogadjaj.Properties.DisplayMember = "DM"
        gboDogadjaj.Properties.ValueMember = "VM"

        ' One visible column, DM, with no caption and width 80; VM stays hidden and serves as the
        ' stored value.
        Col = New LookUpColumnInfo("DM", "", 80)
        gboDogadjaj.Properties.Columns.Add(Col)
        dTable.Dispose()
    End Sub

    ''' <summary>
    ''' Loads active services for the current warehouse and language into the gboUsluga grid lookup.
    ''' </summary>
    Private Sub PopulateRepositoryUsluge()
        Dim dSet As System.Data.DataSet
        Dim dTable As New System.Data.DataTable
        Dim ErrorMsg As String = ""

        Dim myService As New CloudHotel.CloudHotelClient
        myService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myService.ClientCredentials.UserName.Password = gAutoLoginPassword
        myService.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Try
            dSet = myService.Posjete_PopulateRepositoryUsluge(gFirmaGUID, gHotel_SkladisteID, gLanguage, ErrorMsg)
            ' The first table is copied so it can be filtered and disposed independently of dSet.
            dTable = dSet.Tables(0).Copy
            myService.Close()

            If ErrorMsg <> "" Then
                WarningMessage(ErrorMsg)
                Exit Sub
            End If

            ' Keeps only rows whose SKC_AKTIVNO is non-zero: rows with 1 and 0 leave one row.
            ' ToTable builds a new table from the filtered view, which replaces the unfiltered
            ' copy.
            Dim fDataView As New System.Data.DataView(dTable)
            fDataView.RowFilter = "SKC_AKTIVNO<>0"
            dTable.Dispose()
            dTable = New System.Data.DataTable
            dTable = fDataView.ToTable
            fDataView.Dispose()
        Catch wex As Net.WebException
            myService.Abort()
            GlobalServiceMessage("PosjeteSingleWin-PopulateRepositoryUsluge", wex.ToString)
            Exit Sub
        Catch ex As Exception
            myService.Abort()
            WarningMessage(ex.ToString)
            Exit Sub
        End Try

        gboUsluga.Properties.DataSource = dTable
        ' VM is shown as the code column and DM is hidden; the service result must contain every
        ' column named here.
        gboUslugaView.Columns("VM").Caption = LR(347)
        gboUslugaView.Columns("VM").Width = 100
        gboUslugaView.Columns("DM").Visible = False
        gboUslugaView.Columns("NAZIV").Caption = LR(336)
        gboUslugaView.Columns("NAZIV").Width = 300
        gboUslugaView.Columns("GRUPA").Caption = LR(341)
        gboUslugaView.Columns("GRUPA").Width = 200
        gboUslugaView.Columns("SKC_CIJENASA").Caption = LR(922)
        gboUslugaView.Columns("SKC_CIJENASA").Width = 80
        ' N2 shows two decimals with grouping, e.g. 1234.5 appears as 1,234.50 under an en-US
        ' culture.
        gboUslugaView.Columns("SKC_CIJENASA").DisplayFormat.FormatString = "N2"
        gboUslugaView.Columns("SKC_CIJENASA").DisplayFormat.FormatType = FormatType.Custom


        ' These columns are hidden from the dropdown but remain in the bound rows.
        gboUslugaView.Columns("TIPNIZ").Visible = False
        gboUslugaView.Columns("TIPFLAG").Visible = False
        gboUslugaView.Columns("KATNIZ").Visible = False
        gboUslugaView.Columns("KATFLAG").Visible = False

        dTable.Dispose()
        dSet.Dispose()
    End Sub

    Private Function GetTipFilter(ByVal Sifra As String) As String

        Return ""

    End Function

    Private Function GetKatFilter(ByVal Sifra As String) As String

        Return ""

    End Function

    ''' <summary>
    ''' Loads rooms into gboSoba. This service call returns no error message, so failures arrive
    ''' only as exceptions.
    ''' </summary>
    Private Sub PopulateRepositorySobe()
        Dim dTable As System.Data.DataTable

        Dim myService As New CloudHotel.CloudHotelClient
        myService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myService.ClientCredentials.UserName.Password = gAutoLoginPassword
        myService.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Try
            dTable = myService.Posjete_PopulateRepositorySobe(gFirmaGUID, gHotel_ObjekatID).Tables(0)
            myService.Close()
        Catch wex As Net.WebException
            myService.Abort()
            GlobalServiceMessage("PosjeteSingleWin-PopulateRepositorySobe", wex.ToString)
            Exit Sub
        Catch ex As Exception
            myService.Abort()
            WarningMessage(ex.ToString)
            Exit Sub
        End Try

        gboSoba.Properties.DataSource = dTable
        ' Column setup has its own Try, so a missing column is shown in a message box and the
        ' method still reaches Dispose.
        Try
            gboSoba.Properties.View.Columns("VM").Visible = False

            gboSoba.Properties.View.Columns("DM").Caption = LR(2694)
            gboSoba.Properties.View.Columns("DM").Width = 100
            gboSoba.Properties.View.Columns("SOB_TIPID").Caption = LR(2695)
            gboSoba.Properties.View.Columns("SOB_TIPID").Width = 100
            gboSoba.Properties.View.Columns("SOB_KATEGORIJAID").Caption = LR(1125)
            gboSoba.Properties.View.Columns("SOB_KATEGORIJAID").Width = 100
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        dTable.Dispose()
    End Sub

    ''' <summary>
    ''' Fills the type and category lookups from the service, then the status, document kind,
    ''' starts-with, debit/credit, gender and country lookups from fixed or cached tables.
    ''' </summary>
    Private Sub PopulateRepositoryOther()
        Dim dTable As System.Data.DataTable
        Dim dSet As System.Data.DataSet

        ' The service receives 1 when gLanguage equals "english" in any letter case ("English"
        ' gives 1), otherwise 0.
        Dim Lang As Integer = 0
        If gLanguage.ToLower = "english" Then
            Lang = 1
        Else
            Lang = 0
        End If

        Dim Col As LookUpColumnInfo

        Dim myService As New CloudHotel.CloudHotelClient
        myService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myService.ClientCredentials.UserName.Password = gAutoLoginPassword
        myService.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudHotel"))

        Try
            dSet = myService.Posjete_PopulateRepositoryTipKat(gFirmaGUID, Lang)
            myService.Close()
        Catch wex As Net.WebException
            myService.Abort()
            GlobalServiceMessage("PosjeteSingleWin-PopulateRepositoryOther", wex.ToString)
            Exit Sub
        Catch ex As Exception
            myService.Abort()
            WarningMessage(ex.ToString)
            Exit Sub
        End Try


        ' The first result table feeds cboTip and the second feeds cboKat, so the response must
        ' hold at least two tables.
        cboTip.Properties.DataSource = dSet.Tables(0)
        Col = New LookUpColumnInfo("DM", "", 80)
        cboTip.Properties.Columns.Add(Col)

        cboKat.Properties.DataSource = dSet.Tables(1)
        Col = New LookUpColumnInfo("DM", "", 80)
        cboKat.Properties.Columns.Add(Col)

        dSet.Dispose()

        dTable = New System.Data.DataTable
        dTable.Columns.Add("VM", Type.GetType("System.Int32"))
        dTable.Columns.Add("DM", Type.GetType("System.String"))

        ' Each row is passed as a string array; the Int32 VM column converts "0" and "1" back to
        ' integers, so the stored values are 0 and 1.
        dTable.Rows.Add(New String() {0, LR(203)})
        dTable.Rows.Add(New String() {1, "Master"})

        cboStatus.Properties.DataSource = dTable
        Col = New LookUpColumnInfo("DM", "", 80)
        cboStatus.Properties.Columns.Add(Col)

        dTable.Dispose()

        dTable = New System.Data.DataTable
        dTable.Columns.Add("VM", Type.GetType("System.Int32"))
        dTable.Columns.Add("DM", Type.GetType("System.String"))

        ' Six document kinds with values 0 to 5; only the first two captions are adjacent resource
        ' numbers.
        dTable.Rows.Add(New String() {0, LR(872)})
        dTable.Rows.Add(New String() {1, LR(873)})
        dTable.Rows.Add(New String() {2, LR(3163)})
        dTable.Rows.Add(New String() {3, LR(3164)})
        dTable.Rows.Add(New String() {4, LR(3166)})
        dTable.Rows.Add(New String() {5, LR(3299)})

        cboVrstaDokumenta.Properties.DataSource = dTable
        Col = New LookUpColumnInfo("DM", "", 80)
        cboVrstaDokumenta.Properties.Columns.Add(Col)

        dTable.Dispose()

        dTable = New System.Data.DataTable
        dTable.Columns.Add("VM", Type.GetType("System.Int32"))
        dTable.Columns.Add("DM", Type.GetType("System.String"))

        dTable.Rows.Add(New String() {0, LR(1793)})
        dTable.Rows.Add(New String() {1, LR(1816)})
        dTable.Rows.Add(New String() {2, LR(1826)})

        cboPocinjeSa.Properties.DataSource = dTable
        Col = New LookUpColumnInfo("DM", "", 80)
        cboPocinjeSa.Properties.Columns.Add(Col)

        dTable.Dispose()

        dTable = New System.Data.DataTable
        dTable.Columns.Add("VM", Type.GetType("System.Int32"))
        dTable.Columns.Add("DM", Type.GetType("System.String"))

        dTable.Rows.Add(New String() {0, LR(453)})
        dTable.Rows.Add(New String() {1, LR(454)})

        cboDugujePotrazuje.Properties.DataSource = dTable
        Col = New LookUpColumnInfo("DM", "", 80)
        cboDugujePotrazuje.Properties.Columns.Add(Col)

        dTable.Dispose()

        ' VM is a string equal to DM here, so the stored gender value is the displayed text
        ' itself.
        dTable = New System.Data.DataTable
        dTable.Columns.Add("VM", Type.GetType("System.String"))
        dTable.Columns.Add("DM", Type.GetType("System.String"))

        dTable.Rows.Add(New String() {"Muški", "Muški"})
        dTable.Rows.Add(New String() {"Ženski", "Ženski"})

        cboSpol.Properties.DataSource = dTable
        Col = New LookUpColumnInfo("DM", "", 80)
        cboSpol.Properties.Columns.Add(Col)

        dTable.Dispose()

        ' Countries come from a copy of the country cache with DRZAVA_ID and DR_IME renamed to VM
        ' and DM; any failure is shown as a message and leaves cboDrzava without a source.
        Try
            dTable = New System.Data.DataTable
            dTable = classDrzaveKantoniOpcine.cacheDrzave.Copy
            dTable.Columns("DRZAVA_ID").ColumnName = "VM"
            dTable.Columns("DR_IME").ColumnName = "DM"
            cboDrzava.Properties.DataSource = dTable
            Col = New LookUpColumnInfo("DM", "", 80)
            cboDrzava.Properties.Columns.Add(Col)
            dTable.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#Region "Other UI functions"

    ''' <summary>
    ''' Calls Sviraj with "IZLAZ", then closes the form.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Sviraj("IZLAZ")

        Me.Close()
    End Sub
    ''' <summary>
    ''' Delegates to Vauchers.
    ''' </summary>
    Private Sub btnVauchers_Click(sender As Object, e As EventArgs) Handles btnVauchers.Click
        Vauchers()
    End Sub
    ''' <summary>
    ''' Chooses the partner by the first editor with non-empty text: guest, then firm, then agency.
    ''' With an empty guest and a chosen firm, the firm's EditValue is used.
    ''' </summary>
    Private Sub btnHistory_Click(sender As Object, e As EventArgs) Handles btnHistory.Click
        Dim aGost As String = ""
        If gboGost.Text <> "" Then
            aGost = gboGost.EditValue
        ElseIf gboFirma.Text <> "" Then
            aGost = gboFirma.EditValue
        ElseIf gboAgencija.Text <> "" Then
            aGost = gboAgencija.EditValue
        End If

        ' Nothing opens when none of the three editors has text.
        If aGost <> "" Then
            Try
                ' Closing first makes the history form reopen for the newly chosen partner; any
                ' exception from Close is ignored.
                GuestHistoryForm.Close()
            Catch ex As Exception

            End Try

            ' Owner is set to this form before the partner code is passed and the form is shown.
            GuestHistoryForm.Owner = Me
            GuestHistoryForm.myPartner = aGost
            GuestHistoryForm.Show()
        End If
    End Sub

    ''' <summary>
    ''' Same partner selection as History, opening the folio form with myVrsta set to 0.
    ''' </summary>
    Private Sub btnFolio_Click(sender As Object, e As EventArgs) Handles btnFolio.Click
        Dim aGost As String = ""
        If gboGost.Text <> "" Then
            aGost = gboGost.EditValue
        ElseIf gboFirma.Text <> "" Then
            aGost = gboFirma.EditValue
        ElseIf gboAgencija.Text <> "" Then
            aGost = gboAgencija.EditValue
        End If

        If aGost <> "" Then
            Try
                FolioForm.Close()
            Catch ex As Exception

            End Try

            FolioForm.Owner = Me
            FolioForm.myPartner = aGost
            FolioForm.myVrsta = 0
            FolioForm.Show()
        End If
    End Sub

    ''' <summary>
    ''' Shows a message box with fixed text and saves nothing.
    ''' </summary>
    Private Sub btnSaveNext_Click(sender As Object, e As EventArgs) Handles btnSaveNext.Click
        MsgBox("Under Construction")
    End Sub
#End Region

End Class
