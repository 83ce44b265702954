''' <summary>
''' Wraps the CloudAlati service's Virmani operations for the current firm: deleting, saving,
''' loading the grid, generating records from other data, sending a selection and producing export
''' files as bytes. Every method creates its own service client, sets the shared auto-login user
''' name and password, points it at the address from Get_BL_Service_URI, makes one call keyed by
''' gFirmaGUID, and then closes the client or aborts it. Messages that the service returns are shown
''' with WarningMessage. Exceptions mostly go to GlobalServiceMessage under a method tag. The
''' selection sent by OsvjeziSelektovane is what the later export calls work on.
''' </summary>
Public Class classVirmani

    ''' <summary>
    ''' Deletes one record by ID. Returns True only when the service replies with an empty string;
    ''' any text it replies with is shown as the reason and gives False.
    ''' </summary>
    Friend Shared Function Brisi(ID As Integer) As Boolean
        Brisi = True
        Dim sProvjera As String = String.Empty

        Dim blEntity As New CloudAlati.CloudAlatiClient
        blEntity.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        blEntity.ClientCredentials.UserName.Password = gAutoLoginPassword
        blEntity.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Try
            sProvjera = blEntity.Virmani_Brisi(gFirmaGUID, ID)
            ' VB's string <> treats Nothing as equal to String.Empty, so a Nothing reply also
            ' counts as success.
            If sProvjera <> String.Empty Then
                WarningMessage(sProvjera)
                Brisi = False
            Else
                Brisi = True
            End If
        Catch ex As Exception
            ' When an exception is thrown, it is logged under the "classVirmani-Brisi" tag and the
            ' method returns False.
            GlobalServiceMessage("classVirmani-Brisi", ex.ToString)
            sProvjera = ex.ToString
            Brisi = False
        Finally
            ' Close on a faulted channel throws, so a faulted client is aborted instead. Any other
            ' state is closed normally, and this runs on both the success and the exception path.
            If blEntity.State = System.ServiceModel.CommunicationState.Faulted Then blEntity.Abort() Else blEntity.Close()
        End Try
    End Function

    ''' <summary>
    ''' Deletes every record of one Tip in a single service call. The outcome follows the same rules
    ''' as Brisi: an empty or Nothing reply gives True, reply text is shown and gives False, and an
    ''' exception is logged and gives False.
    ''' </summary>
    Friend Shared Function BrisiGrupuPoTipu(Tip As Int16) As Boolean
        BrisiGrupuPoTipu = True
        Dim sProvjera As String = String.Empty

        Dim blEntity As New CloudAlati.CloudAlatiClient
        blEntity.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        blEntity.ClientCredentials.UserName.Password = gAutoLoginPassword
        blEntity.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Try
            sProvjera = blEntity.Virmani_BrisiCijeliTip(gFirmaGUID, Tip)
            If String.IsNullOrEmpty(sProvjera) Then
                BrisiGrupuPoTipu = True
            Else
                BrisiGrupuPoTipu = False
                WarningMessage(sProvjera)
            End If
        Catch ex As Exception
            GlobalServiceMessage("classVirmani-BrisiGrupuPoTipu", ex.ToString)
            BrisiGrupuPoTipu = False
        Finally
            If blEntity.State = System.ServiceModel.CommunicationState.Faulted Then blEntity.Abort() Else blEntity.Close()
        End Try
    End Function

    ''' <summary>
    ''' Saves one DataRow as new or existing, depending on isNew, and returns the service's integer
    ''' result. A result of 0 means failure, either from a service message or from an exception,
    ''' because 0 is the default return value.
    ''' </summary>
    Friend Shared Function Snimi(isNew As Boolean, drow As DataRow) As Integer
        Dim blEntity As New CloudAlati.CloudAlatiClient
        blEntity.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        blEntity.ClientCredentials.UserName.Password = gAutoLoginPassword
        blEntity.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Dim sError As String = String.Empty
        Dim bOK As Boolean = False
        Try
            ' The row is converted by Drow_DS(drow, True) before sending. The service fills sError
            ' when it rejects the save.
            Snimi = blEntity.Virmani_Snimi(gFirmaGUID, isNew, Drow_DS(drow, True), sError)
            ' The client is closed before sError is checked. If Close throws, the value already
            ' assigned to Snimi is still returned, and Finally aborts the client.
            blEntity.Close()
            ' A non-empty sError replaces whatever number came back. For example, a reply of 42
            ' together with a message still yields 0.
            If sError <> String.Empty Then
                Snimi = 0
                WarningMessage(sError)
            End If
            ' bOK becomes True only after both the call and Close succeed, so Finally aborts only
            ' on the failure paths.
            bOK = True
        Catch ex As Exception
            sError = ex.ToString
            GlobalServiceMessage("classVirmani-Snimi", sError)
        Finally
            If bOK = False Then blEntity.Abort()
        End Try
    End Function

    ''' <summary>
    ''' Sends the IDs packed in nizIDova to the service in one call. Failures are only logged, so
    ''' the caller carries on without knowing whether the selection arrived.
    ''' </summary>
    Friend Shared Sub OsvjeziSelektovane(nizIDova As String)
        Dim blEntity As New CloudAlati.CloudAlatiClient
        blEntity.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        blEntity.ClientCredentials.UserName.Password = gAutoLoginPassword
        blEntity.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Try
            ' Waits for the service, so the export that follows works on the sent selection. The
            ' Catch reports errors raised by the service.
            blEntity.Virmani_OsvjeziSelektovane(gFirmaGUID, nizIDova)
            blEntity.Close()
        Catch ex As Exception
            ' A client whose call failed may be faulted, so it is aborted here rather than closed.
            blEntity.Abort()
            GlobalServiceMessage("classVirmani-OsvjeziSelektovane", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the grid rows, fills VI_TIP with a label for each VI_TIPVIRMANA value, and drops types
    ''' 1 and 2 for users whose mnuPlate right is 0. It starts from an empty DataTable, so an
    ''' exception returns an empty table rather than Nothing.
    ''' </summary>
    Friend Shared Function PopulateGrid() As DataTable
        PopulateGrid = New DataTable
        Dim blEntity As New CloudAlati.CloudAlatiClient
        blEntity.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        blEntity.ClientCredentials.UserName.Password = gAutoLoginPassword
        blEntity.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Dim ds As DataSet
        Dim sError As String = String.Empty
        Try
            ds = blEntity.Virmani_PopulateGrid(gFirmaGUID, sError)
            ' Table 0 is taken before sError is checked. When the service reports a message, the
            ' raw table is returned without labels or filtering.
            PopulateGrid = ds.Tables(0)
            If sError <> String.Empty Then
                WarningMessage(sError)
            Else
                ' Values 0, 1 and 2 get fixed LR lookups. The comparisons are late-bound on Object
                ' column values.
                For Each row As DataRow In PopulateGrid.Rows
                    If row("VI_TIPVIRMANA") = 0 Then
                        row("VI_TIP") = LR(153, -1)
                    ElseIf row("VI_TIPVIRMANA") = 1 Then
                        row("VI_TIP") = LR(91, -1)
                    ElseIf row("VI_TIPVIRMANA") = 2 Then
                        row("VI_TIP") = LR(523, -1)
                    Else
                        ' Subtraction binds tighter than &, so the number is computed before it is
                        ' joined. Type 5 gives LR(283, -1) followed by "3", type 3 gives it
                        ' followed by "1", and a negative type such as -1 gives it followed by
                        ' "-3".
                        row("VI_TIP") = LR(283, -1) & row("VI_TIPVIRMANA") - 2
                    End If
                Next
                ' The right is read through GetUser for the current firm. Rows are removed only
                ' when it equals exactly 0.
                If GetUser.UserRights(gFirmaGUID).mnuPlate = 0 Then
                    For Each row As DataRow In PopulateGrid.Rows
                        ' Both operands only compare the same column, so the non-short-circuit Or
                        ' simply matches types 1 and 2.
                        If row("VI_TIPVIRMANA") = 1 Or row("VI_TIPVIRMANA") = 2 Then
                            row.Delete()
                        End If
                    Next
                End If

                ' AcceptChanges commits the VI_TIP edits and drops the rows marked deleted, so the
                ' returned table carries no pending changes.
                PopulateGrid.AcceptChanges()
            End If
        Catch ex As Exception
            sError = ex.ToString
            GlobalServiceMessage("classVirmani-PopulateGrid", sError)
        Finally
            If blEntity.State = System.ServiceModel.CommunicationState.Faulted Then blEntity.Abort() Else blEntity.Close()
        End Try
    End Function

    ''' <summary>
    ''' Has the service generate records from the header zaZagID and forwards all options. The
    ''' Boolean the service returns becomes the result.
    ''' </summary>
    Friend Shared Function KreiranjeVirmanaIzPlata(zaZagID As Integer, sMjesto As String, Datum As Date, poreskiOdDatum As Date, poreskiDoDatum As Date, PozivNaBroj As String, bNetoZbirno As Int16, bSaBrisanjemPrethodnih As Boolean, ZdrZbirno As Boolean, JibObrJed As Boolean) As Boolean
        KreiranjeVirmanaIzPlata = True 'for the case that blentity.Close fails so modal is closed
        Dim blEntity As New CloudAlati.CloudAlatiClient
        blEntity.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        blEntity.ClientCredentials.UserName.Password = gAutoLoginPassword
        blEntity.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Dim sError As String = String.Empty
        Try
            ' The service expects bNetoZbirno second, ahead of sMjesto, which differs from this
            ' method's parameter order. Keep both lists aligned when editing.
            KreiranjeVirmanaIzPlata = blEntity.Virmani_KreiranjeIzPlata(gFirmaGUID, zaZagID, bNetoZbirno, sMjesto, Datum, poreskiOdDatum, poreskiDoDatum, PozivNaBroj, bSaBrisanjemPrethodnih, ZdrZbirno, JibObrJed, sError)
            blEntity.Close()
            If sError <> String.Empty Then
                ' A service message is only shown; it does not change the Boolean the service
                ' returned.
                WarningMessage(sError)
            End If
        Catch ex As Exception
            ' If the call throws, the initial True remains the result. The error text goes
            ' straight to the user rather than to GlobalServiceMessage.
            WarningMessage(ex.ToString)
            blEntity.Abort()
        End Try
    End Function

    ''' <summary>
    ''' Has the service generate records from the items in nizUgovora. The result starts as True, so
    ''' an exception still returns True.
    ''' </summary>
    Friend Shared Function KreiranjeVirmanaIzUgovora(nizUgovora As String, sMjesto As String, Datum As Date, poreskiOdDatum As Date, poreskiDoDatum As Date, PozivNaBroj As String, bBrisiPrethodne As Boolean, isZbirno As Boolean) As Boolean
        KreiranjeVirmanaIzUgovora = True
        Dim blEntity As New CloudAlati.CloudAlatiClient
        blEntity.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        blEntity.ClientCredentials.UserName.Password = gAutoLoginPassword
        blEntity.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Dim sError As String = String.Empty
        Dim sProvjeraIV As String = String.Empty
        ' nizUgovora passes through EncryptString before sending. The service receives sError
        ' followed by that output, so while sError is empty it receives only the EncryptString
        ' result.
        sProvjeraIV = EncryptString(nizUgovora, sError)
        sProvjeraIV = sError & sProvjeraIV

        Dim sPrint As String = String.Empty
        Try
            ' sPrint carries text the service wants displayed. It is shown to the user but never
            ' affects the returned Boolean.
            KreiranjeVirmanaIzUgovora = blEntity.Virmani_KreiranjeIzUgovora(gFirmaGUID, sProvjeraIV, sMjesto, Datum, poreskiOdDatum, poreskiDoDatum, PozivNaBroj, bBrisiPrethodne, isZbirno, sPrint)
            If sPrint <> String.Empty Then
                WarningMessage(sPrint)
            End If
        Catch ex As Exception
            WarningMessage(ex.ToString)
        Finally
            ' The faulted-or-close cleanup lives in Finally here, so it also covers the exception
            ' path; the Plata and Volontera variants instead abort in their Catch.
            If blEntity.State = System.ServiceModel.CommunicationState.Faulted Then blEntity.Abort() Else blEntity.Close()
        End Try
    End Function

    ''' <summary>
    ''' Follows the same flow as KreiranjeVirmanaIzPlata without JibObrJed, calling
    ''' Virmani_KreiranjeIzVolontera. bNetoZbirno again goes to the service second, and an exception
    ''' leaves the result True.
    ''' </summary>
    Friend Shared Function KreiranjeVirmanaIzVolontera(zaZagID As Integer, sMjesto As String, Datum As Date, poreskiOdDatum As Date, poreskiDoDatum As Date, PozivNaBroj As String, bNetoZbirno As Int16, bSaBrisanjemPrethodnih As Boolean, ZdrZbirno As Boolean) As Boolean
        KreiranjeVirmanaIzVolontera = True 'for the case that blentity.Close fails so modal is closed
        Dim blEntity As New CloudAlati.CloudAlatiClient
        blEntity.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        blEntity.ClientCredentials.UserName.Password = gAutoLoginPassword
        blEntity.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Dim sError As String = String.Empty
        Try
            ' The service argument order differs from the parameter order here as well, so keep
            ' both aligned when editing.
            KreiranjeVirmanaIzVolontera = blEntity.Virmani_KreiranjeIzVolontera(gFirmaGUID, zaZagID, bNetoZbirno, sMjesto, Datum, poreskiOdDatum, poreskiDoDatum, PozivNaBroj, bSaBrisanjemPrethodnih, ZdrZbirno, sError)
            blEntity.Close()
            If sError <> String.Empty Then
                WarningMessage(sError)
            End If
        Catch ex As Exception
            WarningMessage(ex.ToString)
            blEntity.Abort()
        End Try
    End Function

    ''' <summary>
    ''' Gets an export file as bytes. If the service call throws, Nothing is returned; if only Close
    ''' throws, the bytes already received are returned and the client is aborted.
    ''' </summary>
    Friend Shared Function Export_CSV() As Byte()
        Export_CSV = Nothing
        Dim blEntity As New CloudAlati.CloudAlatiClient
        blEntity.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        blEntity.ClientCredentials.UserName.Password = gAutoLoginPassword
        blEntity.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Dim sError As String = String.Empty
        Try
            Export_CSV = blEntity.Virmani_ExportCSV(gFirmaGUID)
            blEntity.Close()
            ' This blank-check on sError is the shared tail of the export methods: a warning
            ' appears only when sError holds non-whitespace text.
            If Not String.IsNullOrWhiteSpace(sError) Then
                WarningMessage(sError)
            End If
        Catch ex As Exception
            GlobalServiceMessage("classVirmani-ExportCSV", ex.ToString)
            blEntity.Abort()
        End Try
    End Function

    ''' <summary>
    ''' Follows the same flow as Export_CSV but calls Virmani_ExportCSV_BA. Its exceptions are
    ''' logged under the same "classVirmani-ExportCSV" tag, so log entries from the two look alike.
    ''' </summary>
    Friend Shared Function Export_CSV_BA() As Byte()
        Export_CSV_BA = Nothing
        Dim blEntity As New CloudAlati.CloudAlatiClient
        blEntity.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        blEntity.ClientCredentials.UserName.Password = gAutoLoginPassword
        blEntity.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Dim sError As String = String.Empty
        Try
            Export_CSV_BA = blEntity.Virmani_ExportCSV_BA(gFirmaGUID)
            blEntity.Close()
            If Not String.IsNullOrWhiteSpace(sError) Then
                WarningMessage(sError)
            End If
        Catch ex As Exception
            GlobalServiceMessage("classVirmani-ExportCSV", ex.ToString)
            blEntity.Abort()
        End Try
    End Function
    ''' <summary>
    ''' bJavni is forwarded unchanged. As with the other exports, the caller gets Nothing when the
    ''' call throws.
    ''' </summary>
    Friend Shared Function Export_XML(bJavni As Boolean) As Byte()
        Export_XML = Nothing
        Dim blEntity As New CloudAlati.CloudAlatiClient
        blEntity.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        blEntity.ClientCredentials.UserName.Password = gAutoLoginPassword
        blEntity.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Dim sError As String = String.Empty
        Try
            Export_XML = blEntity.Virmani_ExportXML(gFirmaGUID, bJavni)
            blEntity.Close()
            If Not String.IsNullOrWhiteSpace(sError) Then
                WarningMessage(sError)
            End If
        Catch ex As Exception
            GlobalServiceMessage("classVirmani-ExportXML", ex.ToString)
            blEntity.Abort()
        End Try
    End Function

    ''' <summary>
    ''' Vrsta is forwarded unchanged, and the service may return a message in sError, which is shown
    ''' when not blank. Exceptions share the "classVirmani-ExportXML" tag with Export_XML.
    ''' </summary>
    Friend Shared Function Export_ISO_XML(Vrsta As Integer) As Byte()
        Export_ISO_XML = Nothing
        Dim blEntity As New CloudAlati.CloudAlatiClient
        blEntity.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        blEntity.ClientCredentials.UserName.Password = gAutoLoginPassword
        blEntity.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Dim sError As String = String.Empty
        Try
            Export_ISO_XML = blEntity.Virmani_Export_ISO_XML(gFirmaGUID, Vrsta, sError)
            blEntity.Close()
            If Not String.IsNullOrWhiteSpace(sError) Then
                WarningMessage(sError)
            End If
        Catch ex As Exception
            GlobalServiceMessage("classVirmani-ExportXML", ex.ToString)
            blEntity.Abort()
        End Try
    End Function

    ''' <summary>
    ''' Calls this bank format's eBanking operation, which can return a message through sError; that
    ''' message is shown when not blank.
    ''' </summary>
    Friend Shared Function Export_Raiffeisen() As Byte()
        Export_Raiffeisen = Nothing
        Dim blEntity As New CloudAlati.CloudAlatiClient
        blEntity.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        blEntity.ClientCredentials.UserName.Password = gAutoLoginPassword
        blEntity.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Dim sError As String = String.Empty
        Try
            Export_Raiffeisen = blEntity.Virmani_eBanking_Raiffeisen(gFirmaGUID, sError)
            blEntity.Close()
            If Not String.IsNullOrWhiteSpace(sError) Then
                WarningMessage(sError)
            End If
        Catch ex As Exception
            GlobalServiceMessage("classVirmani-ExportRBB", ex.ToString)
            blEntity.Abort()
        End Try
    End Function

    ''' <summary>
    ''' isBL defaults to 0 and reaches the service only through the sError string, not as a separate
    ''' argument.
    ''' </summary>
    Friend Shared Function Export_Hypo(Optional isBL As Int16 = 0) As Byte()
        Export_Hypo = Nothing
        Dim blEntity As New CloudAlati.CloudAlatiClient
        blEntity.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        blEntity.ClientCredentials.UserName.Password = gAutoLoginPassword
        blEntity.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Dim sError As String = String.Empty
        ' CInt yields an Integer that VB converts to text on assignment, so isBL = 1 is sent as
        ' "1" and the default sends "0".
        sError = CInt(isBL) ' ovo bi trebalo biti osnova za vise parametara u polje error... koristimo ga kao ulazni parametar na servis ne kao error
        Try
            Export_Hypo = blEntity.Virmani_eBanking_Hypo(gFirmaGUID, sError)
            blEntity.Close()
            ' After the call, any non-blank text left in sError is shown as a warning.
            If Not String.IsNullOrWhiteSpace(sError) Then
                WarningMessage(sError)
            End If
        Catch ex As Exception
            GlobalServiceMessage("classVirmani-ExportHypo", ex.ToString)
            blEntity.Abort()
        End Try
    End Function

    ''' <summary>
    ''' Takes only the firm GUID. The result is Nothing when the call throws.
    ''' </summary>
    Friend Shared Function Export_Intesa() As Byte()
        Export_Intesa = Nothing
        Dim blEntity As New CloudAlati.CloudAlatiClient
        blEntity.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        blEntity.ClientCredentials.UserName.Password = gAutoLoginPassword
        blEntity.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Dim sError As String = String.Empty
        Try
            Export_Intesa = blEntity.Virmani_eBanking_Intesa(gFirmaGUID)
            blEntity.Close()
            If Not String.IsNullOrWhiteSpace(sError) Then
                WarningMessage(sError)
            End If
        Catch ex As Exception
            GlobalServiceMessage("classVirmani-ExportIntesa", ex.ToString)
            blEntity.Abort()
        End Try
    End Function

    ''' <summary>
    ''' CheckSum defaults to 0 and is forwarded as an Int16 alongside the firm GUID.
    ''' </summary>
    Friend Shared Function Export_TKDIS(Optional CheckSum As Int16 = 0) As Byte()
        Export_TKDIS = Nothing
        Dim blEntity As New CloudAlati.CloudAlatiClient
        blEntity.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        blEntity.ClientCredentials.UserName.Password = gAutoLoginPassword
        blEntity.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Dim sError As String = String.Empty
        Try
            Export_TKDIS = blEntity.Virmani_eBanking_TKDIS(gFirmaGUID, CheckSum)
            blEntity.Close()
            If Not String.IsNullOrWhiteSpace(sError) Then
                WarningMessage(sError)
            End If
        Catch ex As Exception
            GlobalServiceMessage("classVirmani-ExportTKDIS", ex.ToString)
            blEntity.Abort()
        End Try
    End Function

    ''' <summary>
    ''' Takes only the firm GUID. Exceptions are logged under "classVirmani-Export_UniCredit".
    ''' </summary>
    Friend Shared Function Export_Unicredit() As Byte()
        Export_Unicredit = Nothing
        Dim blEntity As New CloudAlati.CloudAlatiClient
        blEntity.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        blEntity.ClientCredentials.UserName.Password = gAutoLoginPassword
        blEntity.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Dim sError As String = String.Empty
        Try
            Export_Unicredit = blEntity.Virmani_eBanking_Unicredit(gFirmaGUID)
            blEntity.Close()
            If Not String.IsNullOrWhiteSpace(sError) Then
                WarningMessage(sError)
            End If
        Catch ex As Exception
            GlobalServiceMessage("classVirmani-Export_UniCredit", ex.ToString)
            blEntity.Abort()
        End Try
    End Function

    ''' <summary>
    ''' sZaglavlje is ByRef, so any value the service call writes back to it reaches the caller. No
    ''' warning is shown here, so the caller must inspect sZaglavlje itself.
    ''' </summary>
    Friend Shared Function Export_Unicredit_eExport(ByRef sZaglavlje As String) As Byte()
        Export_Unicredit_eExport = Nothing
        Dim blEntity As New CloudAlati.CloudAlatiClient
        blEntity.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        blEntity.ClientCredentials.UserName.Password = gAutoLoginPassword
        blEntity.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Try
            Export_Unicredit_eExport = blEntity.Virmani_eExport_Unicredit(gFirmaGUID, sZaglavlje)
            blEntity.Close()
        Catch ex As Exception
            GlobalServiceMessage("classVirmani-Export_Unicredit_eExport", ex.ToString)
            blEntity.Abort()
        End Try
    End Function

    ''' <summary>
    ''' Takes only the firm GUID. The result is Nothing when the call throws.
    ''' </summary>
    Friend Shared Function Export_Sberbank() As Byte()
        Export_Sberbank = Nothing
        Dim blEntity As New CloudAlati.CloudAlatiClient
        blEntity.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        blEntity.ClientCredentials.UserName.Password = gAutoLoginPassword
        blEntity.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Dim sError As String = String.Empty
        Try
            Export_Sberbank = blEntity.Virmani_eBanking_Sberbank(gFirmaGUID)
            blEntity.Close()
            If Not String.IsNullOrWhiteSpace(sError) Then
                WarningMessage(sError)
            End If
        Catch ex As Exception
            GlobalServiceMessage("classVirmani-ExportSberbank", ex.ToString)
            blEntity.Abort()
        End Try
    End Function

    ''' <summary>
    ''' sOdgovor is ByRef and is handed to the service call, so any reply text written back is left
    ''' for the caller. This method displays nothing itself.
    ''' </summary>
    Friend Shared Function Export_Union(ByRef sOdgovor As String) As Byte()
        Export_Union = Nothing
        Dim blEntity As New CloudAlati.CloudAlatiClient
        blEntity.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        blEntity.ClientCredentials.UserName.Password = gAutoLoginPassword
        blEntity.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Try
            Export_Union = blEntity.Virmani_eBanking_Union(gFirmaGUID, sOdgovor)
            blEntity.Close()
        Catch ex As Exception
            GlobalServiceMessage("classVirmani-ExportUnion", ex.ToString)
            blEntity.Abort()
        End Try
    End Function

    ''' <summary>
    ''' Returns the eBanking export bytes and shows any non-blank sError message from the service.
    ''' </summary>
    Friend Shared Function Export_SELRENEX() As Byte()
        Export_SELRENEX = Nothing
        Dim blEntity As New CloudAlati.CloudAlatiClient
        blEntity.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        blEntity.ClientCredentials.UserName.Password = gAutoLoginPassword
        blEntity.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Dim sError As String = String.Empty
        Try
            Export_SELRENEX = blEntity.Virmani_eBanking_SELRENEX(gFirmaGUID, sError)
            blEntity.Close()
            If Not String.IsNullOrWhiteSpace(sError) Then
                WarningMessage(sError)
            End If
        Catch ex As Exception
            GlobalServiceMessage("classVirmani-SELRENEX", ex.ToString)
            blEntity.Abort()
        End Try
    End Function

    ''' <summary>
    ''' Follows the same flow as Export_SELRENEX through its own eBanking operation, logging under
    ''' "classVirmani-ProCreditPlace".
    ''' </summary>
    Friend Shared Function Export_ProCreditPlace() As Byte()
        Export_ProCreditPlace = Nothing
        Dim blEntity As New CloudAlati.CloudAlatiClient
        blEntity.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        blEntity.ClientCredentials.UserName.Password = gAutoLoginPassword
        blEntity.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Dim sError As String = String.Empty
        Try
            Export_ProCreditPlace = blEntity.Virmani_eBanking_ProCreditPlace(gFirmaGUID, sError)
            blEntity.Close()
            If Not String.IsNullOrWhiteSpace(sError) Then
                WarningMessage(sError)
            End If
        Catch ex As Exception
            GlobalServiceMessage("classVirmani-ProCreditPlace", ex.ToString)
            blEntity.Abort()
        End Try
    End Function

    ''' <summary>
    ''' Follows the same flow through its own eBanking operation, logging under
    ''' "classVirmani-ProCreditPUZ".
    ''' </summary>
    Friend Shared Function Export_ProCreditPUZ() As Byte()
        Export_ProCreditPUZ = Nothing
        Dim blEntity As New CloudAlati.CloudAlatiClient
        blEntity.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        blEntity.ClientCredentials.UserName.Password = gAutoLoginPassword
        blEntity.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Dim sError As String = String.Empty
        Try
            Export_ProCreditPUZ = blEntity.Virmani_eBanking_ProCreditPUZ(gFirmaGUID, sError)
            blEntity.Close()
            If Not String.IsNullOrWhiteSpace(sError) Then
                WarningMessage(sError)
            End If
        Catch ex As Exception
            GlobalServiceMessage("classVirmani-ProCreditPUZ", ex.ToString)
            blEntity.Abort()
        End Try
    End Function

    ''' <summary>
    ''' Follows the same flow through its own eBanking operation. Its exceptions are logged under
    ''' the "classVirmani-SELRENEX" tag, the same as Export_SELRENEX.
    ''' </summary>
    Friend Shared Function Export_Sparkasse() As Byte()
        Export_Sparkasse = Nothing
        Dim blEntity As New CloudAlati.CloudAlatiClient
        blEntity.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        blEntity.ClientCredentials.UserName.Password = gAutoLoginPassword
        blEntity.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Dim sError As String = String.Empty
        Try
            Export_Sparkasse = blEntity.Virmani_eBanking_Sparkasse(gFirmaGUID, sError)
            blEntity.Close()
            If Not String.IsNullOrWhiteSpace(sError) Then
                WarningMessage(sError)
            End If
        Catch ex As Exception
            GlobalServiceMessage("classVirmani-SELRENEX", ex.ToString)
            blEntity.Abort()
        End Try
    End Function

    ''' <summary>
    ''' Passes a constant True as the second service argument; any sError message is shown when not
    ''' blank.
    ''' </summary>
    Friend Shared Function Export_MFBanka() As Byte()
        Export_MFBanka = Nothing
        Dim blEntity As New CloudAlati.CloudAlatiClient
        blEntity.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        blEntity.ClientCredentials.UserName.Password = gAutoLoginPassword
        blEntity.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Dim sError As String = String.Empty
        Try
            Export_MFBanka = blEntity.Virmani_Export_MFBanka(gFirmaGUID, True, sError)
            blEntity.Close()
            If Not String.IsNullOrWhiteSpace(sError) Then
                WarningMessage(sError)
            End If
        Catch ex As Exception
            GlobalServiceMessage("classVirmani-MFBanka", ex.ToString)
            blEntity.Abort()
        End Try
    End Function

    ''' <summary>
    ''' Like Export_MFBanka, sends a constant True and shows any non-blank sError returned by the
    ''' service.
    ''' </summary>
    Friend Shared Function Export_MojaBanka() As Byte()
        Export_MojaBanka = Nothing
        Dim blEntity As New CloudAlati.CloudAlatiClient
        blEntity.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        blEntity.ClientCredentials.UserName.Password = gAutoLoginPassword
        blEntity.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudAlati"))
        Dim sError As String = String.Empty
        Try
            Export_MojaBanka = blEntity.Virmani_Export_MojaBanka(gFirmaGUID, True, sError)
            blEntity.Close()
            If Not String.IsNullOrWhiteSpace(sError) Then
                WarningMessage(sError)
            End If
        Catch ex As Exception
            GlobalServiceMessage("classVirmani-MojaBanka", ex.ToString)
            blEntity.Abort()
        End Try
    End Function

End Class
