''' <summary>
''' Saves, lists and deletes bonus periods through the remote service, one service call per method.
''' Each method creates its own client with the auto-login credentials from ModConstants and the
''' endpoint from Get_BL_Service_URI, and it sends gFirmaGUID with the request. The client is closed
''' on success and aborted when an exception is caught. No state is shared between calls. A failure
''' shows up as -1 from the save, Nothing from the list and False from the delete.
''' </summary>
Public Class classEvsazaCardPeriodi
    Friend Function SnimiPeriod(ByVal isNew As Boolean, ByVal dRow As DataRow) As Integer
        'snimanje postojeceg ili kreiranje novog perioda
        Dim snimiRez As Integer = -1
        Dim WS As New CloudKlubPotrosaca.CloudKlubPotrosacaClient()
        WS.ClientCredentials.UserName.UserName = ModConstants.gAutoLoginKorisnik
        WS.ClientCredentials.UserName.Password = ModConstants.gAutoLoginPassword
        WS.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudKlubPotrosaca"))
        Dim sError As String = ""

        Try
            ' The period row goes through Drow_DT before it is sent. The method returns the
            ' integer the service gives back. A non-empty sError only raises a warning and does
            ' not change that result.
            snimiRez = WS.SnimiBonitetniPeriod(ModConstants.gFirmaGUID, Drow_DT(dRow, False), isNew, sError)
            WS.Close()

            If Not String.IsNullOrEmpty(sError) Then
                WarningMessage(sError)
            End If
        Catch ex As Exception
            WS.Abort()
            ' This reset is needed because snimiRez already holds the service result when it is
            ' Close that threw.
            snimiRez = -1
            GlobalServiceMessage("classEvsazaCardPeriod-Snimi", ex.ToString)
        End Try

        Return snimiRez
    End Function

    Friend Shared Function PopulateGridPeriodi() As DataTable
        'dohvatanje BONITETNIH perioda za GRID
        Dim ws As New CloudKlubPotrosaca.CloudKlubPotrosacaClient()
        ws.ClientCredentials.UserName.UserName = ModConstants.gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = ModConstants.gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudKlubPotrosaca"))
        Dim ds As DataSet = New DataSet("Periodi")
        Dim sError As String = ""

        Try
            ' If this throws, ds is still the empty DataSet created above, so Tables.Count is 0
            ' and Nothing is returned after the warning.
            ds = ws.DajBonitetnePeriode(ModConstants.gFirmaGUID)
            ws.Close()
        Catch ex As Exception
            ws.Abort()
            sError = ex.Message
        End Try

        If Not String.IsNullOrEmpty(sError) Then
            WarningMessage(sError)
        End If

        ' Only the first table is returned, and any further tables are dropped.
        If ds.Tables.Count > 0 Then
            Return ds.Tables(0)
        Else
            Return Nothing
        End If
    End Function

    Friend Shared Function BrisiPeriod(ByVal periodID As Integer) As Boolean
        'brisanje postojeceg BONITETNOG PERIODA preko WS-a. 
        Dim iret As Boolean = True

        Dim ws As New CloudKlubPotrosaca.CloudKlubPotrosacaClient()
        ws.ClientCredentials.UserName.UserName = ModConstants.gAutoLoginKorisnik
        ws.ClientCredentials.UserName.Password = ModConstants.gAutoLoginPassword
        ws.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudKlubPotrosaca"))
        Dim sError As String = ""

        Try
            ' An empty or null reply means success. Any other text is shown as an error, and the
            ' result is False.
            sError = ws.BrisiBonitetniPeriod(ModConstants.gFirmaGUID, periodID)
            ws.Close()

            If Not String.IsNullOrEmpty(sError) Then
                iret = False
                ErrorMessage(sError)
            End If
        Catch ex As Exception
            ws.Abort()
            iret = False
            GlobalServiceMessage("classEvsazaCardPeriodi-Brisi", ex.ToString)
        End Try

        Return iret
    End Function
End Class
