''' <summary>
''' Wraps calls to the CloudGK service client: saving a row, loading grid tables (plain or as a byte
''' payload that is zipped or XML), standard and extended report datasets, a form table, and two
''' string results, each scoped to gFirmaGUID. Every shared method builds its own client, sets user
''' name, password and endpoint from the globals and Get_BL_Service_URI("CloudGK"), makes one call,
''' and in Finally either closes or aborts the client. A non-empty sMsg after a call is shown to the
''' user. Exceptions are reported through GlobalServiceMessage or WarningMessage and become False,
''' Nothing or the exception text.
''' </summary>
Public Class classGKServisi
    ''' <summary>
    ''' The row is converted with Drow_DS(drow, False) and sent with the sender and gFirmaGUID. The
    ''' result is True only when the call returns without exception and sMsg comes back empty; the
    ''' service's own return value is overwritten either way. For example, a service result of True
    ''' with sMsg "x" shows a warning and returns False.
    ''' </summary>
    Friend Shared Function SnimiKufKif(MyPosiljalc As String, drow As DataRow) As Boolean
        Dim success As Boolean = False

        Dim proxy As New CloudGK.CloudGKClient
        proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxy.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxy.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        ' sMsg starts empty so that any value left after the call counts as a service message; in
        ' the general catch it is prefixed to the exception text.
        Dim sMsg As String = String.Empty
        Try
            'da li al mogu normalno stavit objekat u file.... stavljam prenos u obliku stringa.....
            success = proxy.KUFKIF_Snimi(gFirmaGUID, MyPosiljalc, Drow_DS(drow, False), sMsg)
            If sMsg <> "" Then
                WarningMessage(sMsg)
                success = False
            Else
                success = True
            End If
        Catch ex As System.Net.WebException
            success = False
            GlobalServiceMessage("classGKServisi-SnimiKufKif", ex.ToString)
        Catch ex As Exception
            success = False
            WarningMessage(sMsg & ex.ToString)
        Finally
            ' The proxy is closed on every path, or aborted when the channel is faulted, so it is
            ' released even after a failed save.
            If proxy.State = ServiceModel.CommunicationState.Faulted Then proxy.Abort() Else proxy.Close()
        End Try

        Return success

    End Function

    ''' <summary>
    ''' Returns the first table of the returned dataset. A non-empty sMsg is shown in a MsgBox, but
    ''' the table is still returned. Any exception yields Nothing.
    ''' </summary>
    Friend Shared Function PopulateGridKufKif(MyPosiljalac As String, zaGodinu As Short, Vrsta As Short) As DataTable

        Dim proxy As New CloudGK.CloudGKClient
        proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxy.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxy.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Dim dt As New DataTable
        Dim sMsg As String = String.Empty
        Try
            dt = proxy.KUFKIF_PopulateGW(gFirmaGUID, MyPosiljalac, zaGodinu, Vrsta, sMsg).Tables(0)
            ' Close runs on the success path, so Finally sees the Closed state and skips Abort. If
            ' the call or Tables(0) throws first, the state is not Closed and the client is
            ' aborted.
            proxy.Close()
            If sMsg <> "" Then MsgBox(sMsg)
        Catch ex As System.Net.WebException
            dt = Nothing
            GlobalServiceMessage("classGKServisi-PopulateGridKufKif", ex.ToString)
        Catch ex As Exception
            dt = Nothing
            WarningMessage(sMsg & ex.ToString)
        Finally
            If proxy.State <> ServiceModel.CommunicationState.Closed Then proxy.Abort()
        End Try

        Return dt

    End Function

    ''' <summary>
    ''' The call also sets ZipIsUsed, which decides how the bytes are decoded: through UnZip_MS_HDD
    ''' when true, or as XML read into a DataSet when false.
    ''' </summary>
    Friend Shared Function PopulateGridKufKif_Byte(MyPosiljalac As String, zaGodinu As Short, Vrsta As Short) As DataTable

        Dim proxy As New CloudGK.CloudGKClient
        proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxy.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxy.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Dim thebytes() As Byte

        Dim dt As New DataTable
        Dim sMsg As String = String.Empty
        Dim ZipIsUsed As Boolean = False
        Try
            thebytes = proxy.KUFKIF_PopulateGW_Byte(gFirmaGUID, MyPosiljalac, zaGodinu, Vrsta, ZipIsUsed, sMsg)
            proxy.Close()

            If sMsg <> "" Then
                MsgBox(sMsg)
            ElseIf thebytes Is Nothing = False Then
                Dim ms As New IO.MemoryStream(thebytes)
                If ZipIsUsed Then
                    dt = UnZip_MS_HDD(ms).Tables(0)
                Else
                    Dim ds As New DataSet("DS")
                    'da li al mogu normalno stavit objekat u file.... stavljam prenos u obliku stringa.....
                    ds.ReadXml(ms)
                    ' Copy makes the table independent of ds before ds is disposed.
                    dt = ds.Tables(0).Copy
                    ds.Dispose()
                End If
                ms.Dispose()
            End If

        Catch ex As System.Net.WebException
            dt = Nothing
            GlobalServiceMessage("classGKServisi-PopulateGridKufKif", ex.ToString)
        Catch ex As Exception
            dt = Nothing
            WarningMessage(sMsg & ex.ToString)
        Finally
            If proxy.State <> ServiceModel.CommunicationState.Closed Then proxy.Abort()
        End Try

        Return dt

    End Function

    ''' <summary>
    ''' Samo defaults to 2 when omitted. On a service message the dataset is still used. On any
    ''' exception the user sees a warning, the error is also logged, and the method returns Nothing.
    ''' </summary>
    Friend Shared Function KUFKIF_Standard(KUFKIF As String, OdDat As Date, DoDat As Date,
                            Knjiga As String, VN As String, Optional Samo As Short = 2) As DataTable
        Dim ds As New DataSet

        Dim proxy As New CloudGK.CloudGKClient
        proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxy.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxy.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Dim sMsg As String = String.Empty
        Try
            ds = proxy.KUFKIF_Standard(gFirmaGUID, KUFKIF, OdDat, DoDat, Knjiga, VN, Samo, sMsg)
            If Not String.IsNullOrEmpty(sMsg) Then
                WarningMessage(sMsg)
            End If
        Catch ex As Exception
            WarningMessage(ex.ToString)
            ds = Nothing
            GlobalServiceMessage("classGKServisi-KufKif_Standard", ex.ToString)
        Finally
            If proxy.State = ServiceModel.CommunicationState.Faulted Then proxy.Abort() Else proxy.Close()
        End Try

        ' This guard keeps Tables(0) from being read on the Nothing set by the catch.
        If ds Is Nothing Then Return Nothing
        Return ds.Tables(0)

    End Function

    ''' <summary>
    ''' Unlike the others, this returns the whole DataSet. A failure is only passed to
    ''' GlobalServiceMessage, with no warning shown, and returns Nothing.
    ''' </summary>
    Friend Shared Function KIF_Prosireni(ByRef OdDat As Date, DoDat As Date, Knjiga As String,
                                         Samo As Short, Vrsta As Short) As DataSet

        Dim ds As New DataSet

        Dim proxy As New CloudGK.CloudGKClient
        proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxy.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxy.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Dim sMsg As String = String.Empty
        Try
            ds = proxy.KIF_Prosireni(gFirmaGUID, OdDat, DoDat, Knjiga, Samo, Vrsta, sMsg)
            If Not String.IsNullOrEmpty(sMsg) Then
                WarningMessage(sMsg)
            End If
        Catch ex As Exception
            GlobalServiceMessage("classGKServisi-KIF_Prosireni", ex.ToString)
            ds = Nothing
        Finally
            If proxy.State = ServiceModel.CommunicationState.Faulted Then proxy.Abort() Else proxy.Close()
        End Try

        Return ds

    End Function

    Friend Shared Function PDVObrazac(ByRef OdDat As Date, DoDat As Date) As DataTable

        Dim dt As New DataTable
        ' Closed is set only after Close succeeds, so Finally aborts whenever the call, Tables(0),
        ' the MsgBox or Close itself throws.
        Dim Closed As Boolean = False

        Dim proxy As New CloudGK.CloudGKClient
        proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxy.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxy.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Dim sMsg As String = String.Empty
        Try
            dt = proxy.PDVObrazac(gFirmaGUID, OdDat, DoDat, sMsg).Tables(0)
            If Not String.IsNullOrEmpty(sMsg) Then
                MsgBox(sMsg)
            End If
            proxy.Close()
            Closed = True
        Catch ex As Exception
            GlobalServiceMessage("classGKServisi-PDVObrazac", ex.ToString)
            dt = Nothing
        Finally
            If Not Closed Then proxy.Abort()
        End Try

        Return dt

    End Function

    ''' <summary>
    ''' On failure the returned string is ex.ToString, so the same return value carries either the
    ''' service result or the exception text. No message is shown.
    ''' </summary>
    Friend Shared Function Trim_Sifre() As String

        Dim Mystring As String = ""
        Dim success As Boolean = False

        Dim proxy As New CloudGK.CloudGKClient
        proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxy.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxy.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Try
            Mystring = proxy.TRIM(gFirmaGUID)
            proxy.Close()
            ' success is set only after Close, so a failure in either the call or Close leads to
            ' Abort in Finally.
            success = True
        Catch ex As Exception
            Mystring = ex.ToString
        Finally
            If Not success Then proxy.Abort()
        End Try

        Return Mystring

    End Function

    ''' <summary>
    ''' Same pattern as Trim_Sifre: the string from JIB_PIB on success, the exception text on any
    ''' failure, and the client aborted unless Close completed.
    ''' </summary>
    Friend Shared Function JIB_PIB() As String

        Dim Mystring As String = ""
        Dim success As Boolean = False

        Dim proxy As New CloudGK.CloudGKClient
        proxy.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        proxy.ClientCredentials.UserName.Password = gAutoLoginPassword
        proxy.Endpoint.Address = New ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudGK"))

        Try
            Mystring = proxy.JIB_PIB(gFirmaGUID)
            proxy.Close()
            success = True
        Catch ex As Exception
            Mystring = ex.ToString
        Finally
            If Not success Then proxy.Abort()
        End Try

        Return Mystring

    End Function


End Class
