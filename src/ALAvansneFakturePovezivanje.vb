' Lets the user link advance invoices to storno documents and unlink them, using three grids
' filled from the CloudAlati service: advance invoices, the storno linked to the focused advance
' invoice, and the unlinked stornos. Load fills the grids in order while isLoading is set. Moving
' focus in the advance grid refetches only the linked grid. Each button first changes the grids
' locally and then calls the service. If the call fails, VratiLokalnuPromjenu undoes the local
' change; if it succeeds, one grid is reloaded.
Imports LineWin.modPomocneFunkcije
Imports LineWin.modConstants

Public Class ALAvansneFakturePovezivanje

    ''' <summary>
    ''' Starts True so focus events raised before or during Load are ignored. It is also set around
    ''' the FocusedRowChanged reload, so rebinding a grid cannot trigger a nested fetch.
    ''' </summary>
    Private isLoading As Boolean = True

    ''' <summary>
    ''' Grid 0 must be filled before grid 1, because PopulateGRID_1 reads RMZ_OTAC_ID from the
    ''' focused row of the advance grid.
    ''' </summary>
    Private Sub ALAvansneFakturePovezivanje_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isLoading = True
        Call Resursi()
        Call PopulateGRID_0()
        Call PopulateGRID_1()
        Call PopulateGRID_2()
        isLoading = False
    End Sub

    Private Sub Resursi()
        ' Matching columns in the three grids reuse the same LR resource ids. Grids 2 and 3 only
        ' differ by the "Povezani"/"Nepovezani" prefix on the document column.
        Me.Text = LR(2545, -1) + " <-> Storno " + LR(2545, -1)
        col1RMZ_ID.Caption = "ID"
        col1RMZ_DOK.Caption = LR(451, -1)
        col1RMZ_DATDOK.Caption = LR(445, -1)
        col1P_NAZIV.Caption = LR(336, -1)
        col1IZNOS.Caption = LR(709, -1)
        colPOVEZANA.Caption = "P"

        col2RMZ_ID.Caption = "ID"
        col2RMZ_DOK.Caption = "Povezani " + LR(451, -1)
        col2RMZ_DATDOK.Caption = LR(445, -1)
        col2P_NAZIV.Caption = LR(336, -1)
        col2IZNOS.Caption = LR(709, -1)


        col3RMZ_ID.Caption = "ID"
        col3RMZ_DOK.Caption = "Nepovezani " + LR(451, -1)
        col3RMZ_DATDOK.Caption = LR(445, -1)
        col3P_NAZIV.Caption = LR(336, -1)
        col3IZNOS.Caption = LR(709, -1)
    End Sub

    Private Sub PopulateGRID_0()
        ' A new client is built for every call, using the global auto-login credentials and the
        ' CloudAlati URI. It is closed on success and aborted on any exception, so a faulted
        ' channel is not closed normally.
        Dim BL As New CloudAlati.CloudAlatiClient()
        BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL.ClientCredentials.UserName.Password = gAutoLoginPassword
        BL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Dim dS As New DataSet("Grid")
        Try
            dS = BL.Servis_Avansne_Fakture_Povezivanje_0(gFirmaGUID)
            BL.Close()
            ' The grid gets a copy of the table, so it keeps its data after dS is disposed on the
            ' next line.
            GCAvansne.DataSource = dS.Tables(0).Copy()
            dS.Dispose()
        Catch ex As Exception
            BL.Abort()
            WarningMessage(ex.Message)
        End Try
    End Sub

    Private Sub PopulateGRID_1()
        Dim KUPAC As Integer = 0
        Try
            ' The focused advance invoice's RMZ_OTAC_ID is sent to the service as the storno
            ' filter. If it cannot be converted to Integer, for example DBNull, the catch falls
            ' back to 0.
            KUPAC = GVAvansne.GetFocusedRowCellValue(col1RMZ_OTAC_ID)
        Catch
            KUPAC = 0
        End Try

        Dim BL As New CloudAlati.CloudAlatiClient()
        BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL.ClientCredentials.UserName.Password = gAutoLoginPassword
        BL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Dim dS As New DataSet("Grid")
        Try
            dS = BL.Servis_Avansne_Fakture_Povezivanje_1(gFirmaGUID, KUPAC)
            BL.Close()
            GCStornePovezane.DataSource = dS.Tables(0).Copy()
            dS.Dispose()
        Catch ex As Exception
            BL.Abort()
            WarningMessage(ex.Message)
        End Try
    End Sub

    Private Sub PopulateGRID_2()
        Dim BL As New CloudAlati.CloudAlatiClient()
        BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        BL.ClientCredentials.UserName.Password = gAutoLoginPassword
        BL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Dim dS As New DataSet("Grid")
        Try
            dS = BL.Servis_Avansne_Fakture_Povezivanje_2(gFirmaGUID)
            BL.Close()
            GCStorneNepovezane.DataSource = dS.Tables(0).Copy()
            dS.Dispose()
        Catch ex As Exception
            BL.Abort()
            WarningMessage(ex.Message)
        End Try
    End Sub

    Private Sub GVAvansne_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GVAvansne.FocusedRowChanged
        ' Skips refetching while Load or another reload is running.
        If isLoading Then Return
        isLoading = True
        Call PopulateGRID_1()
        isLoading = False
    End Sub

    ' 0 ->
    Private Sub btnDown_Click(sender As Object, e As EventArgs) Handles btnDown.Click

        ' Unlinking needs a row in the linked grid; its focused row is the one moved to the
        ' unlinked grid.
        If GVStornePovezane.RowCount = 0 Then
            MsgBox("Nije moguće osloboditi")
            Exit Sub
        End If
        Dim avansnaFaktura As Integer = GVAvansne.GetFocusedRowCellValue(col1RMZ_ID)
        ' The storno id comes from the advance row's RMZ_OTAC_ID. Nothing happens unless both ids
        ' are positive.
        Dim storno As Integer = GVAvansne.GetFocusedRowCellValue(col1RMZ_OTAC_ID)
        If avansnaFaktura > 0 AndAlso storno > 0 Then
            ' The old POVEZANA value is kept so a failed call can restore it.
            Dim povezana As Object = GVAvansne.GetFocusedRowCellValue(colPOVEZANA)
            ' Optimistic update: for example, advance invoice 120 linked to storno 57 becomes
            ' RMZ_OTAC_ID 0 and "Ne" before the service confirms.
            GVAvansne.SetFocusedRowCellValue(col1RMZ_OTAC_ID, 0)
            GVAvansne.SetFocusedRowCellValue(colPOVEZANA, "Ne")
            Dim row As DataRow = DirectCast(GCStorneNepovezane.DataSource, DataTable).NewRow()
            row("RMZ_ID") = GVStornePovezane.GetFocusedRowCellValue(col2RMZ_ID)
            row("RMZ_DOK") = GVStornePovezane.GetFocusedRowCellValue(col2RMZ_DOK)
            row("RMZ_DATDOK") = GVStornePovezane.GetFocusedRowCellValue(col2RMZ_DATDOK)
            row("P_NAZIV") = GVStornePovezane.GetFocusedRowCellValue(col2P_NAZIV)
            row("IZNOS") = GVStornePovezane.GetFocusedRowCellValue(col2IZNOS)
            row("RMZ_OTAC_ID") = 0
            DirectCast(GCStorneNepovezane.DataSource, DataTable).Rows.Add(row)
            GCStorneNepovezane.RefreshDataSource()
            '
            Dim BL = New CloudAlati.CloudAlatiClient()
            BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            BL.ClientCredentials.UserName.Password = gAutoLoginPassword
            BL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
            Dim Result As String = ""
            Try
                ' An empty string means success; any other text is the service's error message,
                ' and the local change is rolled back.
                Result = BL.Servis_Avansne_Fakture_Povezivanje_Oslobodi(gFirmaGUID, avansnaFaktura, storno)
                BL.Close()
                If Result <> "" Then
                    ' Restoring storno works here because it equals the previous RMZ_OTAC_ID, 57
                    ' in the example.
                    VratiLokalnuPromjenu(storno, povezana, row, GCStorneNepovezane)
                    WarningMessage(Result)
                    Exit Sub
                End If
            Catch ex As Exception
                BL.Abort()
                VratiLokalnuPromjenu(storno, povezana, row, GCStorneNepovezane)
                WarningMessage(ex.Message)
                Exit Sub
            End Try
            ' Refetches the linked grid; the focused row now holds 0, so PopulateGRID_1 sends
            ' KUPAC 0.
            Call PopulateGRID_1()
        End If
    End Sub

    ' 0 <- 
    Private Sub btnUp_Click(sender As Object, e As EventArgs) Handles btnUp.Click

        ' Only one storno can be linked per advance invoice, so linking is refused while the
        ' linked grid has a row.
        If GVStornePovezane.RowCount > 0 Then
            MsgBox("Ova avansna faktura je već povezana")
            Exit Sub
        End If
        If GVStorneNepovezane.RowCount = 0 Then
            MsgBox("Nije moguće povezivanje")
            Exit Sub
        End If
        Dim avansnaFaktura As Integer = GVAvansne.GetFocusedRowCellValue(col1RMZ_ID)
        Dim storno As Integer = GVStorneNepovezane.GetFocusedRowCellValue(col3RMZ_ID)
        If avansnaFaktura > 0 AndAlso storno > 0 Then
            ' The previous RMZ_OTAC_ID is saved because, unlike unlinking, it does not equal the
            ' new storno id.
            Dim staroOtac As Object = GVAvansne.GetFocusedRowCellValue(col1RMZ_OTAC_ID)
            Dim povezana As Object = GVAvansne.GetFocusedRowCellValue(colPOVEZANA)
            GVAvansne.SetFocusedRowCellValue(col1RMZ_OTAC_ID, storno)
            GVAvansne.SetFocusedRowCellValue(colPOVEZANA, "Da")
            Dim row As DataRow = DirectCast(GCStornePovezane.DataSource, DataTable).NewRow()
            row("RMZ_ID") = GVStorneNepovezane.GetFocusedRowCellValue(col3RMZ_ID)
            row("RMZ_DOK") = GVStorneNepovezane.GetFocusedRowCellValue(col3RMZ_DOK)
            row("RMZ_DATDOK") = GVStorneNepovezane.GetFocusedRowCellValue(col3RMZ_DATDOK)
            row("P_NAZIV") = GVStorneNepovezane.GetFocusedRowCellValue(col3P_NAZIV)
            row("IZNOS") = GVStorneNepovezane.GetFocusedRowCellValue(col3IZNOS)
            row("RMZ_OTAC_ID") = -14
            DirectCast(GCStornePovezane.DataSource, DataTable).Rows.Add(row)
            GCStornePovezane.RefreshDataSource()
            '
            Dim BL = New CloudAlati.CloudAlatiClient()
            BL.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            BL.ClientCredentials.UserName.Password = gAutoLoginPassword
            BL.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
            Dim Result As String = ""
            Try
                ' Uses the same contract as unlinking: an empty result means the link was stored.
                Result = BL.Servis_Avansne_Fakture_Povezivanje_Povezi(gFirmaGUID, avansnaFaktura, storno)
                BL.Close()
                If Result <> "" Then
                    VratiLokalnuPromjenu(staroOtac, povezana, row, GCStornePovezane)
                    WarningMessage(Result)
                    Exit Sub
                End If
            Catch ex As Exception
                BL.Abort()
                VratiLokalnuPromjenu(staroOtac, povezana, row, GCStornePovezane)
                WarningMessage(ex.Message)
                Exit Sub
            End Try
            ' Only the unlinked grid is refetched; the row added locally to the linked grid stays
            ' until the next focus change reloads it.
            Call PopulateGRID_2()
        End If
    End Sub

    ''' <summary>
    ''' Undoes an optimistic change: restores the two cells on the focused advance row, then removes
    ''' the added row from its table. It writes to whichever row is focused, so it assumes focus has
    ''' not moved since the click.
    ''' </summary>
    Private Sub VratiLokalnuPromjenu(otacId As Object, povezana As Object, red As DataRow, grid As DevExpress.XtraGrid.GridControl)
        GVAvansne.SetFocusedRowCellValue(col1RMZ_OTAC_ID, otacId)
        GVAvansne.SetFocusedRowCellValue(colPOVEZANA, povezana)
        red.Table.Rows.Remove(red)
        grid.RefreshDataSource()
    End Sub

End Class
