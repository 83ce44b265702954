' Saves a document header to a remote WCF service and returns the new ID, either as a blocking
' call or asynchronously with the result passed back to a calling form. Each save path copies the
' local header onto the service's header type by matching property names through reflection. It
' then attaches the optional helper table, sets credentials and endpoint from globals, and calls
' SaveZag. The POS path also sends item rows, and the company JIB decides which of two POS
' services receives them. The async path starts SaveZagAsync with the client as user state, and
' its completion handler calls the form's callback on the form's thread before closing that
' client.
Imports System.ServiceModel
Imports System.Threading
Imports System.Reflection
Imports LineWin.CloudRM2
Imports LineWin.CloudRMPOS
Imports LineWin.CloudRMPOS2
Imports DevExpress.XtraEditors

Public Class classRMSnimiZagAsync


    ''' <summary>
    ''' Signature each form's SnimiZagEnd must match; the completion handler passes old ID, new ID
    ''' and message in exactly this order.
    ''' </summary>
    Private Delegate Sub CallClientSync(ByVal oldID As Int32, ByVal NewID As Int32, ByVal Message As String)
    ''' <summary>
    ''' Set only by the second constructor, together with _clientApp; the completion handler needs
    ''' both, while the synchronous methods use neither.
    ''' </summary>
    Private _callClient As CallClientSync
    Private _clientApp As Form
    Private _IsNew As Boolean
    Private _instancaKlase As classRMZag


    ''' <summary>
    ''' Voucher text forwarded as sVaucer by every save path.
    ''' </summary>
    Private _iskoristeniVaucer As String
    ''' <summary>
    ''' Sent as sLyonessID only by the two POS variants; SnimiZagSync and SnimiZag do not pass it.
    ''' </summary>
    Private _lyonessCardID As String

    ''' <summary>
    ''' Optional; when not Nothing, each save path renames it to "NP" before sending, so the service
    ''' always sees that table name whatever the caller called it.
    ''' </summary>
    Public Property pomocniDT As DataTable
    ''' <summary>
    ''' Reported to the form by the completion handler only when the async call failed; on success
    ''' the service's own oldID is sent instead.
    ''' </summary>
    Public Property oldID As Int32
    Public Property iTip As Byte
    ''' <summary>
    ''' WithEvents routes SaveZagCompleted to wSVC2_SaveZagCompleted; SnimiZagSync and SnimiZag each
    ''' replace it with a fresh client per call.
    ''' </summary>
    Dim WithEvents wSVC2 As CloudRM2Client

    ''' <summary>
    ''' Constructor for synchronous saves: stores the payload but no form or callback.
    ''' </summary>
    Sub New(ByVal isNew As Boolean, ByVal Klasa As classRMZag, ByVal vaucer As String, ByVal lyonessID As String)
        _IsNew = isNew
        _instancaKlase = Klasa
        _iskoristeniVaucer = vaucer
        _lyonessCardID = lyonessID
    End Sub
    Sub New(ByVal ClientApp As XtraForm, ByVal isNew As Boolean, ByVal Klasa As classRMZag, ByVal ImeForme As String, ByVal vaucer As String, ByVal lyonessID As String)

        _IsNew = isNew
        _instancaKlase = Klasa
        _iskoristeniVaucer = vaucer
        _lyonessCardID = lyonessID

        ' The name is compared lower-cased, so "FaktureForm" and "faktureform" pick the same case;
        ' the CType throws InvalidCastException if ClientApp is not that form type, and an
        ' unlisted name leaves form and callback unset.
        Select Case ImeForme.ToLower
            Case "fufaktureform"
                _clientApp = CType(ClientApp, FUFaktureForm)
                _callClient = New CallClientSync(AddressOf CType(ClientApp, FUFaktureForm).SnimiZagEnd)
            Case "faktureform"
                _clientApp = CType(ClientApp, FaktureForm)
                _callClient = New CallClientSync(AddressOf CType(ClientApp, FaktureForm).SnimiZagEnd)
            Case "kalkulacijeform"
                _clientApp = CType(ClientApp, KalkulacijeForm)
                _callClient = New CallClientSync(AddressOf CType(ClientApp, KalkulacijeForm).SnimiZagEnd)
            Case "ostaliform"
                _clientApp = CType(ClientApp, OstaliForm)
                _callClient = New CallClientSync(AddressOf CType(ClientApp, OstaliForm).SnimiZagEnd)
            Case "radninalogform"
                _clientApp = CType(ClientApp, RadniNalogForm)
                _callClient = New CallClientSync(AddressOf CType(ClientApp, RadniNalogForm).SnimiZagEnd)
            Case "prijenosniceform"
                _clientApp = CType(ClientApp, PrijenosniceForm)
                _callClient = New CallClientSync(AddressOf CType(ClientApp, PrijenosniceForm).SnimiZagEnd)
            Case "inventuraform"
                _clientApp = CType(ClientApp, InventuraForm)
                _callClient = New CallClientSync(AddressOf CType(ClientApp, InventuraForm).SnimiZagEnd)
            Case "nivelacijaform"
                _clientApp = CType(ClientApp, NivelacijaForm)
                _callClient = New CallClientSync(AddressOf CType(ClientApp, NivelacijaForm).SnimiZagEnd)
            Case "rmnarudzbekupacaform"
                _clientApp = CType(ClientApp, RMNarudzbeKupacaForm)
                _callClient = New CallClientSync(AddressOf CType(ClientApp, RMNarudzbeKupacaForm).SnimiZagEnd)
            Case "narudzbedobavform"
                _clientApp = CType(ClientApp, NarudzbeDobavForm)
                _callClient = New CallClientSync(AddressOf CType(ClientApp, NarudzbeDobavForm).SnimiZagEnd)
            Case "radninalogservisaform"
                _clientApp = CType(ClientApp, RadniNalogServisaForm)
                _callClient = New CallClientSync(AddressOf CType(ClientApp, RadniNalogServisaForm).SnimiZagEnd)
            Case Else

        End Select


    End Sub
    ''' <summary>
    ''' Blocking save through CloudRM2: returns the service's newID and puts sOdgovor in sMessage.
    ''' On a caught exception sMessage gets the error text and the return value is newID of the
    ''' response object created below, since SaveZag never replaced it.
    ''' </summary>
    Public Function SnimiZagSync(ByRef sMessage As String) As Integer
        Dim cRTrebovanje As New CloudRM2.classRMZag
        Dim robnoSIP As New CloudRM2.RobnoSnimiZagRequest
        Dim ieRTResponse As New CloudRM2.RobnoSnimiResponse
        Dim clientUspjeh As Boolean
        wSVC2 = New CloudRM2Client

        wSVC2.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wSVC2.ClientCredentials.UserName.Password = gAutoLoginPassword

        wSVC2.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM2"))
        ' For each property of the local header, the same-named property on the service type
        ' receives its value; unmatched names are skipped. This runs before the Try, so an
        ' exception from SetValue reaches the caller instead of the Catch blocks.
        For Each prop In _instancaKlase.GetType.GetProperties
            For Each pi In cRTrebovanje.GetType.GetProperties
                If pi.Name = prop.Name Then
                    pi.SetValue(cRTrebovanje, prop.GetValue(_instancaKlase, Nothing), Nothing)
                    Exit For
                End If
            Next
        Next


        ' Becomes True only after Close succeeds, so the Finally aborts the channel on any
        ' failure, including a failing Close.
        clientUspjeh = False


        If (Not (pomocniDT Is Nothing)) Then
            pomocniDT.TableName = "NP"
        End If

        Try

            robnoSIP.FirmaID = gFirmaGUID
            robnoSIP.clZag = cRTrebovanje
            robnoSIP.isNew = _IsNew
            robnoSIP.Tip = iTip
            robnoSIP.xDT = pomocniDT
            robnoSIP.sVaucer = _iskoristeniVaucer
            ieRTResponse = wSVC2.SaveZag(robnoSIP)
            wSVC2.Close()
            clientUspjeh = True

            sMessage = ieRTResponse.sOdgovor

        Catch ex As System.Net.WebException

            ' Network errors show the global web-service message and return only ex.Message; all
            ' other exceptions return the full text and are logged under "ClassName-MethodName".
            GlobalWebServiceMessage()
            sMessage = ex.Message

        Catch ex As Exception
            sMessage = ex.ToString
            GlobalServiceMessage(String.Format("{0}-{1}", Me.GetType.Name, MethodInfo.GetCurrentMethod.Name), ex.ToString)

        Finally

            If Not clientUspjeh Then
                wSVC2.Abort()
            End If

        End Try

        Return ieRTResponse.newID

    End Function
    ''' <summary>
    ''' Picks the POS service by company JIB: exactly that value goes to CloudRMPOS2, every other
    ''' value to CloudRMPOS. Both return the new ID and set sMessage the same way.
    ''' </summary>
    Public Function SnimiZagStaSyncPOS(ByVal dtStavki As DataTable, ByRef sMessage As String) As Integer

        Dim doSnimanja As Integer = 0

        If GetFirma.JIB = "4236026280000" Then

            doSnimanja = SnimiZagStaSyncPOS2(dtStavki, sMessage)

        Else

            doSnimanja = SnimiZagStaSyncPOS1(dtStavki, sMessage)

        End If


        Return doSnimanja

    End Function
    ''' <summary>
    ''' Same flow as SnimiZagSync with CloudRMPOS types; the request also carries the item rows in
    ''' dtSta and the card ID, and the helper table goes in dtNP rather than xDT.
    ''' </summary>
    Private Function SnimiZagStaSyncPOS1(ByVal dtStavki As DataTable, ByRef sMessage As String) As Integer

        Dim client2 As New CloudRMPOSClient

        client2.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client2.ClientCredentials.UserName.Password = gAutoLoginPassword

        client2.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMPOS"))


        Dim cRTrebovanje As New CloudRMPOS.classRMZag
        Dim robnoSIP2 As New CloudRMPOS.RobnoSnimiZagSta
        Dim ieRTResponse As New CloudRMPOS.RobnoSnimiResponse
        Dim clientUspjeh As Boolean

        For Each prop In _instancaKlase.GetType.GetProperties
            For Each pi In cRTrebovanje.GetType.GetProperties
                If pi.Name = prop.Name Then
                    pi.SetValue(cRTrebovanje, prop.GetValue(_instancaKlase, Nothing), Nothing)
                    Exit For
                End If
            Next
        Next


        clientUspjeh = False


        If (Not (pomocniDT Is Nothing)) Then
            pomocniDT.TableName = "NP"
        End If

        Try

            robnoSIP2.FirmaID = gFirmaGUID
            robnoSIP2.clZag = cRTrebovanje
            robnoSIP2.isNew = _IsNew
            robnoSIP2.Tip = iTip
            robnoSIP2.dtNP = pomocniDT
            robnoSIP2.dtSta = dtStavki
            robnoSIP2.sVaucer = _iskoristeniVaucer
            robnoSIP2.sLyonessID = _lyonessCardID


            ieRTResponse = client2.SaveZag(robnoSIP2)
            client2.Close()
            clientUspjeh = True

            sMessage = ieRTResponse.sOdgovor

        Catch ex As System.Net.WebException

            GlobalWebServiceMessage()
            sMessage = ex.Message

        Catch ex As Exception
            sMessage = ex.ToString
            GlobalServiceMessage(String.Format("{0}-{1}", Me.GetType.Name, MethodInfo.GetCurrentMethod.Name), ex.ToString)

        Finally

            If Not clientUspjeh Then
                client2.Abort()
            End If

        End Try

        Return ieRTResponse.newID

    End Function
    ''' <summary>
    ''' Identical to SnimiZagStaSyncPOS1 apart from the CloudRMPOS2 service and its types, so
    ''' request fields added to one must be added to the other too.
    ''' </summary>
    Private Function SnimiZagStaSyncPOS2(ByVal dtStavki As DataTable, ByRef sMessage As String) As Integer

        Dim client2 As New CloudRMPOS2Client

        client2.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        client2.ClientCredentials.UserName.Password = gAutoLoginPassword

        client2.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRMPOS2"))


        Dim cRTrebovanje As New CloudRMPOS2.classRMZag
        Dim robnoSIP2 As New CloudRMPOS2.RobnoSnimiZagSta
        Dim ieRTResponse As New CloudRMPOS2.RobnoSnimiResponse
        Dim clientUspjeh As Boolean

        For Each prop In _instancaKlase.GetType.GetProperties
            For Each pi In cRTrebovanje.GetType.GetProperties
                If pi.Name = prop.Name Then
                    pi.SetValue(cRTrebovanje, prop.GetValue(_instancaKlase, Nothing), Nothing)
                    Exit For
                End If
            Next
        Next


        clientUspjeh = False


        If (Not (pomocniDT Is Nothing)) Then
            pomocniDT.TableName = "NP"
        End If

        Try

            robnoSIP2.FirmaID = gFirmaGUID
            robnoSIP2.clZag = cRTrebovanje
            robnoSIP2.isNew = _IsNew
            robnoSIP2.Tip = iTip
            robnoSIP2.dtNP = pomocniDT
            robnoSIP2.dtSta = dtStavki
            robnoSIP2.sVaucer = _iskoristeniVaucer
            robnoSIP2.sLyonessID = _lyonessCardID

            ieRTResponse = client2.SaveZag(robnoSIP2)
            client2.Close()
            clientUspjeh = True

            sMessage = ieRTResponse.sOdgovor

        Catch ex As System.Net.WebException

            GlobalWebServiceMessage()
            sMessage = ex.Message

        Catch ex As Exception
            sMessage = ex.ToString
            GlobalServiceMessage(String.Format("{0}-{1}", Me.GetType.Name, MethodInfo.GetCurrentMethod.Name), ex.ToString)

        Finally

            If Not clientUspjeh Then
                client2.Abort()
            End If

        End Try

        Return ieRTResponse.newID

    End Function
    ''' <summary>
    ''' Starts the save and returns at once; the outcome reaches the form only through
    ''' wSVC2_SaveZagCompleted, so this needs the form-aware constructor. The thread is named only
    ''' when unnamed, so an existing name is kept.
    ''' </summary>
    Public Sub SnimiZag()

        If Thread.CurrentThread.Name = Nothing Then
            Thread.CurrentThread.Name = "SnimiRMZag"
        End If

        wSVC2 = New CloudRM2Client
        Dim cRTrebovanje As New CloudRM2.classRMZag
        Dim robnoSIP As New CloudRM2.RobnoSnimiZagRequest

        wSVC2.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        wSVC2.ClientCredentials.UserName.Password = gAutoLoginPassword

        wSVC2.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudRM2"))
        Dim sShortIme As String = String.Empty

        For Each prop In _instancaKlase.GetType.GetProperties
            For Each pi In cRTrebovanje.GetType.GetProperties
                If pi.Name = prop.Name Then
                    pi.SetValue(cRTrebovanje, prop.GetValue(_instancaKlase, Nothing), Nothing)
                    Exit For
                End If
            Next
        Next

        If (Not (pomocniDT Is Nothing)) Then
            pomocniDT.TableName = "NP"
        End If

        Try

            robnoSIP.clZag = cRTrebovanje
            robnoSIP.FirmaID = gFirmaGUID
            robnoSIP.isNew = _IsNew
            robnoSIP.Tip = iTip
            robnoSIP.xDT = pomocniDT
            robnoSIP.sVaucer = _iskoristeniVaucer

            ' The client goes in as user state so the handler closes the very instance that made
            ' the call, even if a later call has already replaced wSVC2.
            wSVC2.SaveZagAsync(robnoSIP, wSVC2)

        Catch ex As Exception
            ex.ToString()
            GlobalServiceMessage(Me.GetType.Name + "-" + MethodInfo.GetCurrentMethod.Name, ex.ToString)
        End Try

    End Sub
    ''' <summary>
    ''' Runs when the async SaveZag finishes; builds the message and IDs, hands them to the form,
    ''' then releases the client.
    ''' </summary>
    Private Sub wSVC2_SaveZagCompleted(sender As Object, e As CloudRM2.SaveZagCompletedEventArgs) Handles wSVC2.SaveZagCompleted

        Dim sMessage As String = ""
        Dim client As CloudRM2Client = CType(e.UserState, CloudRM2Client)

        If client.State = CommunicationState.Faulted Then
            sMessage = "Greška u komunikaciji!"
        End If

        ' e.Result is read only when e.Error is Nothing, because the generated Result getter
        ' rethrows the error of a failed call.
        If e.Error IsNot Nothing Then
            sMessage = e.Error.ToString
        Else

            sMessage = e.Result.sOdgovor

        End If

        ' Two service messages are replaced by numeric codes, matched with Contains so surrounding
        ' text does not matter. For example, a reply holding "Neispravno skladiste! Snimanje nije
        ' moguce." reaches the form as "3174", while any other message passes unchanged.
        If Not String.IsNullOrWhiteSpace(sMessage) Then
            If sMessage.Contains("Neispravno skladiste! Snimanje nije moguce.") Then
                sMessage = "3174"
            ElseIf sMessage.Contains("Neispravna vrsta dokumenta! Snimanje nije moguce.") Then
                sMessage = "3348"
            End If
        End If

        ' On failure the form gets newID 0 and the oldID property; on success both values come
        ' from the reply.
        Dim newID As Int32 = 0
        Dim oldID As Int32 = Me.oldID
        If e.Error Is Nothing Then
            newID = e.Result.newID
            oldID = e.Result.oldID
        End If

        ' Invoke runs the callback on the form's UI thread and blocks until it returns, so the
        ' client is closed only afterwards. A form closed before or during the call gets none.
        Try
            _clientApp.Invoke(_callClient, oldID, newID, sMessage)
        Catch ex As ObjectDisposedException
        Catch ex As InvalidOperationException
        End Try

        Try

            ' If Close throws, the error is logged and the channel aborted so it is still
            ' released.
            client.Close()

        Catch ex As Exception
            GlobalServiceMessage(Me.GetType.Name + "-" + MethodInfo.GetCurrentMethod.Name, ex.ToString)
            client.Abort()

        End Try
        Thread.Sleep(1)

    End Sub

End Class
