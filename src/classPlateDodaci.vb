''' <summary>
''' Holds one wage supplement row. Each shared member builds its own SolreRelClient, calls one
''' service operation and closes the client.
''' </summary>
Public Class classPlateDodaci
    Public Property ID As Int32
    Public Property PLS_ID As Int32
    Public Property PLD_ID As Int32
    Public Property PLSD_NAZIV As String
    Public Property PLSD_IZNOS As Decimal


    Public Sub New()
    End Sub
    Public Sub New(iID As Int32)
        ID = iID
        Load()
    End Sub

    Private Sub Load()
    End Sub
    ''' <summary>
    ''' Returns the first table of the DataSet the service sends back. If the call throws, the empty
    ''' "Dodaci" table created here is returned instead, so callers get no rows rather than Nothing.
    ''' If the service returns warning text, the warning is shown but the table is still returned.
    ''' </summary>
    Friend Shared Function PopulateGridSifrarnika() As DataTable
        Dim xDT As New DataTable("Dodaci")

        Dim sErrOutput As String = String.Empty

        Dim dc As SolreRel.SolreRelClient
        dc = New SolreRel.SolreRelClient
        ' Each call builds a fresh client with the global login and the endpoint from
        ' Get_BL_Service_URI("SolreRel"). Nothing is kept between calls, so the shared functions
        ' need no setup and can run in any order.
        dc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        dc.ClientCredentials.UserName.Password = gAutoLoginPassword
        dc.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Try
            xDT = dc.DodaciSifrarnik_PopulateGrid(gFirmaGUID, sErrOutput).Tables(0)
            ' Close runs only after the call has returned. When the call throws, the Catch uses
            ' Abort instead, because a faulted WCF channel cannot be closed gracefully.
            dc.Close()
            If Not String.IsNullOrWhiteSpace(sErrOutput) Then WarningMessage(sErrOutput)
        Catch ex As Exception
            dc.Abort()
            GlobalServiceMessage("classObracunPlata-PopulateGridSifraranika", ex.ToString())
        End Try

        Return xDT
    End Function
    ''' <summary>
    ''' Returns the service's result, or -1 when the service sends back error text or the call
    ''' throws. isNew is passed through unchanged, so the service decides between insert and update.
    ''' </summary>
    Friend Shared Function SnimiSifrarnik(dRow As DataRow, isNew As Boolean) As Int32
        Dim xDS As New DataSet("Dodaci")

        ' The DataSet created above is replaced by the one Drow_DS builds from dRow, so only the
        ' row's own data is sent.
        xDS = Drow_DS(dRow, False)

        Dim RetVal As Int32 = -1
        Dim sErrOutput As String = String.Empty

        Dim dc As SolreRel.SolreRelClient
        dc = New SolreRel.SolreRelClient
        dc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        dc.ClientCredentials.UserName.Password = gAutoLoginPassword
        dc.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Try
            RetVal = dc.DodaciSifrarnik_Snimi(gFirmaGUID, xDS, isNew, sErrOutput)
            dc.Close()
            If Not String.IsNullOrWhiteSpace(sErrOutput) Then
                RetVal = -1
                WarningMessage(sErrOutput)
            End If
        Catch ex As Exception
            dc.Abort()
            GlobalServiceMessage("classObracunPlata-SnimiSifrara", ex.ToString())
        End Try

        Return RetVal
    End Function

    ''' <summary>
    ''' Returns True only when the service's reply is empty or whitespace. Any text in the reply
    ''' counts as a failure and is shown to the user, and an exception also leaves the result False.
    ''' </summary>
    Friend Shared Function BrisiIzSifrarnika(ID As Int32) As Boolean
        Dim RetVal As Boolean = False
        Dim sErrOutput As String = String.Empty

        Dim dc As SolreRel.SolreRelClient
        dc = New SolreRel.SolreRelClient
        dc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        dc.ClientCredentials.UserName.Password = gAutoLoginPassword
        dc.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Try
            sErrOutput = dc.DodaciSifrarnik_Brisi(gFirmaGUID, ID)

            dc.Close()
            If Not String.IsNullOrWhiteSpace(sErrOutput) Then
                RetVal = False
                ' The exact reply "NE" is shown as the message LR(329, -1) rather than as raw
                ' text. Every other non-empty reply is shown word for word.
                If sErrOutput = "NE" Then
                    WarningMessage(LR(329, -1))
                Else
                    WarningMessage(sErrOutput)
                End If
            Else
                RetVal = True
            End If
        Catch ex As Exception
            dc.Abort()
            GlobalServiceMessage("classObracunPlata-BrisiIzSifrar", ex.ToString())
        End Try
        Return RetVal
    End Function

    Friend Shared Function DodajNaknaduSvimRadnicima(uZagID As Int32, iNaknada As Int16, sNaknada As String, decIznos As Decimal, iVrsta As Int16) As Boolean
        ' The result starts as True, so it stays whatever the service returns unless warning text
        ' or an exception forces it to False.
        Dim RetVal As Boolean = True
        Dim sErrOutput As String = String.Empty

        Dim dc As SolreRel.SolreRelClient
        dc = New SolreRel.SolreRelClient
        dc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        dc.ClientCredentials.UserName.Password = gAutoLoginPassword
        dc.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))
        Dim sString As String

        Dim WhatsLeft As String = String.Empty
        ' The name goes through EncryptString, which also fills WhatsLeft. The value sent is
        ' WhatsLeft followed by the returned string, in that order, so swapping them changes what
        ' the service receives.
        sString = EncryptString(sNaknada, WhatsLeft)
        sString = WhatsLeft & sString

        Try
            RetVal = dc.DodajNaknaduSvimRadnicima(gFirmaGUID, uZagID, iNaknada, sString, decIznos, iVrsta, sErrOutput)
            dc.Close()
            If Not String.IsNullOrWhiteSpace(sErrOutput) Then
                WarningMessage(sErrOutput)
                RetVal = False
            End If
        Catch ex As Exception
            RetVal = False
            dc.Abort()
            GlobalServiceMessage("classObracunPlata-Nakanadasvima", ex.ToString())
        End Try

        Return RetVal
    End Function


    ''' <summary>
    ''' Follows the same pattern as DodajNaknaduSvimRadnicima, but the name is sent as given,
    ''' without EncryptString. All eleven arguments are forwarded to the service in the same order,
    ''' so the parameter order must match the service contract.
    ''' </summary>
    Friend Shared Function DodajOsnovicuSvimRadnicima(uZagID As Int32, iOsnovica As Int16, nazivOsnovice As String, decIznos As Decimal, iVrsta As Int16, plos_Minuli As Int16, plos_stim As Int16, plos_vrsta As Int16, plos_tip As Int16, plos_stopa As Decimal, godinaZaObracun As Int16) As Boolean
        Dim RetVal As Boolean = True
        Dim sErrOutput As String = String.Empty

        Dim dc As SolreRel.SolreRelClient
        dc = New SolreRel.SolreRelClient
        dc.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        dc.ClientCredentials.UserName.Password = gAutoLoginPassword
        dc.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("SolreRel"))

        Try
            RetVal = dc.DodajOsnovicuSvimRadnicima(gFirmaGUID, uZagID, iOsnovica, nazivOsnovice, decIznos, iVrsta, plos_Minuli, plos_stim, plos_vrsta, plos_tip, plos_stopa, godinaZaObracun, sErrOutput)
            dc.Close()
            If Not String.IsNullOrWhiteSpace(sErrOutput) Then
                WarningMessage(sErrOutput)
                RetVal = False
            End If
        Catch ex As Exception
            RetVal = False
            dc.Abort()
            GlobalServiceMessage("classObracunPlata-DodajOsnovicuSvimRadnicima", ex.ToString())
        End Try

        Return RetVal
    End Function
End Class
