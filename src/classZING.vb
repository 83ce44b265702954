Imports System.Runtime.Serialization.Json
Imports System.Text

Public Class classZING
    Implements IDisposable

    ''' <summary>
    ''' Owning form whose Invoke runs the delegates below on its UI thread. It stays Nothing with
    ''' the parameterless constructor or with an unrecognized form name, and then only the methods
    ''' that never call Invoke can be used.
    ''' </summary>
    Private clientForm As DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Signature of the polling callback used by GetQRPaymentF. Its arguments, in order, are the
    ''' state text (END, ODBIJEN, WAIT, NEPOZNATO, TIMEOUT or ERROR), order or request ID, account
    ''' number, server message, amount, status code, date value and QR code ID.
    ''' </summary>
    Private Delegate Sub ReturnDelegat(mojaPoruka As String, ID As Long, BrojRacuna As String, Poruka As String, Iznos As Decimal, Status As Integer, Datum As Long, potvrdaQR As String)


    ''' <summary>
    ''' Bound only for the poszingform form name; GetQRPaymentF invokes it on every poll.
    ''' </summary>
    Private _callClient As ReturnDelegat

    ''' <summary>
    ''' Signature of the once-per-second tick sent by OsvjezavnjeProzora.
    ''' </summary>
    Private Delegate Sub TickDelegat(Poruka As String)

    ''' <summary>
    ''' Signature for single-shot replies: status code, message, and a third text that
    ''' RefundPaymentF and RequestQRPaymentF always pass as empty. Local failures are reported
    ''' through it with status 500.
    ''' </summary>
    Private Delegate Sub RequestQRDelegat(status As Integer, poruka As String, mojaPoruka As String)
    ''' <summary>
    ''' Bound for both recognized form names, so it is the only callback the storno form gets.
    ''' </summary>
    Private _callRequestClient As RequestQRDelegat

    ''' <summary>
    ''' Bound only for the poszingform form name; used by OsvjezavnjeProzora.
    ''' </summary>
    Private _callTickClient As TickDelegat

    ''' <summary>
    ''' Form-less construction. It serves the string-returning calls (settings, login, PIN change,
    ''' registration check, POS QR, cancel, payment list, sales data) but not the methods that call
    ''' clientForm.Invoke.
    ''' </summary>
    Public Sub New()
        ' ServicePointManager settings are static. This certificate check and the TLS 1.2 choice
        ' therefore apply to every HTTPS request in the process, not just to this instance's
        ' requests.
        Net.ServicePointManager.ServerCertificateValidationCallback = New System.Net.Security.RemoteCertificateValidationCallback(AddressOf AcceptAllCertifications)
        Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
    End Sub

    Public Sub New(KlijentForm As DevExpress.XtraEditors.XtraForm, ImeForme As String)

        ' Matching is case-insensitive: "POSZingForm" and "poszingform" both take the first
        ' branch. Any other name leaves clientForm and all three delegates as Nothing. The CType
        ' casts throw InvalidCastException if KlijentForm is not of the named form type.
        Select Case ImeForme.ToLower()
            Case "poszingform"
                clientForm = CType(KlijentForm, POSZingForm)
                _callClient = New ReturnDelegat(AddressOf CType(clientForm, POSZingForm).SlusanjeZingRequesta)
                _callTickClient = New TickDelegat(AddressOf CType(clientForm, POSZingForm).TickCallback)
                _callRequestClient = New RequestQRDelegat(AddressOf CType(clientForm, POSZingForm).RequestQRPaymentCallback)
            ' The storno form only gets the request callback. _callClient and _callTickClient stay
            ' Nothing here, leaving only RefundPaymentF and RequestQRPaymentF with a callback to
            ' invoke.
            Case "poszingstorno"
                clientForm = CType(KlijentForm, POSZingStorno)
                _callRequestClient = New RequestQRDelegat(AddressOf CType(clientForm, POSZingStorno).RequestQRPaymentCallback)

        End Select
        Net.ServicePointManager.ServerCertificateValidationCallback = New System.Net.Security.RemoteCertificateValidationCallback(AddressOf AcceptAllCertifications)
        Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12

    End Sub
    ''' <summary>
    ''' Persists the connection settings as a one-row table named ZING, then copies them into the
    ''' globals used by every request. The globals change only after WriteXml succeeds; if writing
    ''' throws, the exception reaches the caller and the old values stay.
    ''' </summary>
    Friend Sub SnimiPostavke(server As String, username As String, pin As Integer, KoristiSeQRCodeProdajnogMjesta As Boolean)
        Dim dtZINGSetupTable As DataTable = New DataTable With {.TableName = "ZING"}
        dtZINGSetupTable.Columns.Add("server", GetType(String))
        dtZINGSetupTable.Columns.Add("username", GetType(String))
        dtZINGSetupTable.Columns.Add("pin", GetType(Integer))
        dtZINGSetupTable.Columns.Add("posqr", GetType(Boolean))

        Dim dr As DataRow = dtZINGSetupTable.NewRow()
        dr("server") = server
        dr("username") = username
        dr("pin") = pin
        dr("posqr") = KoristiSeQRCodeProdajnogMjesta
        dtZINGSetupTable.Rows.Add(dr)

        ' The path is gMyDocFolder, then gFirmaGUID and a backslash, then POSZing.xml, so each
        ' firm GUID gets its own settings file. gMyDocFolder must already end with a separator
        ' because nothing is inserted between it and the GUID.
        Dim NazivXMLFajla As String = String.Format("{0}{1}\", gMyDocFolder, gFirmaGUID) & "POSZing.xml"
        ' WriteSchema stores the column types with the data, so reading the file back yields pin
        ' as Integer and posqr as Boolean rather than plain text. An existing file is replaced.
        dtZINGSetupTable.WriteXml(NazivXMLFajla, XmlWriteMode.WriteSchema)
        zingSERVER = server
        zingUserName = username
        ' The PIN is kept as text for the login payload. Converting from Integer drops leading
        ' zeros: an Integer 42 becomes "42", so a PIN written with leading zeros cannot
        ' round-trip.
        zingPIN = Convert.ToString(pin)
        zingRadiPoPOSQR = KoristiSeQRCodeProdajnogMjesta
    End Sub

    ''' <summary>
    ''' Sends a ChangePIN request for the current global user name, authorised with the stored
    ''' token. It returns the preset success text unless a step throws, in which case the exception
    ''' message is returned.
    ''' </summary>
    Friend Function PromjenaPINa(stariPIN As String, noviPIN As String) As String
        Dim rezultat As String = "PIN uspješno promjenjen!"

        Dim cp As New ChangePIN
        Dim cpp As New ChangePINPayload

        With cp
            .method = "ChangePIN"
            .payload = cpp
        End With

        With cpp
            .UserName = zingUserName
            .OldPIN = stariPIN
            .NewPIN = noviPIN
        End With

        'TO MEMORYSTREAM THE JSON REQUEST DATA
        Dim cpSerializer As New DataContractJsonSerializer(GetType(ChangePIN))
        Dim cpStream1 As New IO.MemoryStream()
        cpSerializer.WriteObject(cpStream1, cp)
        ' Rewind after WriteObject. The writer leaves the position at the end, and KopirajNaServer
        ' reads from the current position, so without this the POST body would be empty.
        cpStream1.Position = 0
        'SEND THE REQUEST
        Dim cpHttpWResponse As Net.HttpWebResponse = Nothing
        Dim cpHttpWStream As IO.Stream = Nothing
        Dim cpHttpWebRequest As Net.HttpWebRequest = Nothing

        ' Every method posts to the server root over HTTPS. The operation is selected by the
        ' method field in the JSON body, not by the URL path.
        Dim adresa As String = String.Format("https://{0}", zingSERVER)
        Dim Uspjesno As Boolean = False

        Try
            cpHttpWebRequest = CType(Net.WebRequest.Create(adresa), Net.HttpWebRequest)
            cpHttpWebRequest.Method = "POST"
            cpHttpWebRequest.Timeout = 7000
            ' The header value is zingLoginVecImamToken exactly as LoginF stored it, with no
            ' scheme prefix added here.
            cpHttpWebRequest.Headers.Add(Net.HttpRequestHeader.Authorization, zingLoginVecImamToken)
            cpHttpWebRequest.ContentType = "application/json"

            ' GetRequestStream opens the connection, and the 7000 ms Timeout applies to it and to
            ' GetResponse. A connection failure lands in the Catch below.
            Uspjesno = KopirajNaServer(cpStream1, cpHttpWebRequest.GetRequestStream())

            Uspjesno = True

        Catch ex As Exception
            Uspjesno = False
            ' The raw exception message becomes the return value.
            rezultat = ex.Message
        End Try

        ' The request body stream is released right after sending, whether the send succeeded or
        ' not.
        If cpStream1 IsNot Nothing Then
            cpStream1.Close()
            cpStream1.Dispose()
        End If

        Try
            If Uspjesno = True Then

                cpHttpWResponse = CType(cpHttpWebRequest.GetResponse, Net.HttpWebResponse)
                System.Threading.Thread.Sleep(100)
                cpHttpWStream = cpHttpWResponse.GetResponseStream()

                Dim readerStreama As IO.StreamReader = New IO.StreamReader(cpHttpWStream)
                Dim cpResult As String = readerStreama.ReadToEnd
                readerStreama.Close()

            End If
        Catch ex As Exception
            rezultat = ex.Message
        End Try
        ' Cleanup errors are swallowed so the result already computed is still returned.
        Try
            If cpHttpWStream IsNot Nothing Then
                cpHttpWStream.Close()
                cpHttpWStream.Dispose()
            End If
            If cpHttpWResponse IsNot Nothing Then
                cpHttpWResponse.Close()
                cpHttpWResponse.Dispose()
            End If

        Catch ex As Exception

        End Try

        If Uspjesno = True AndAlso Not cpHttpWebRequest Is Nothing Then
            cpHttpWebRequest.GetRequestStream.Close()
        End If
        Return rezultat
    End Function

    ''' <summary>
    ''' Builds the Login request from the global user name and PIN and returns it as a MemoryStream
    ''' already rewound to position 0. The caller owns the stream and closes it.
    ''' </summary>
    Private Function GenerisiLogin() As IO.Stream
        ' Needed for dynamically generating the JSON request
        Dim logov As New LoginZing
        Dim logovP As New PINPayload

        With logov
            .method = "Login"
            .payload = logovP
        End With
        With logovP
            .UserName = zingUserName
            .Pin = zingPIN
        End With
        ' Generate the JSON request
        Dim ser As New DataContractJsonSerializer(GetType(LoginZing))
        Dim loginStream As New IO.MemoryStream()
        ser.WriteObject(loginStream, logov)
        loginStream.Position = 0

        Return loginStream
    End Function

    ''' <summary>
    ''' Logs in and stores the returned JWT globally. Returns an empty string on success, otherwise
    ''' a message; messages that mention 500 or a timeout are replaced by a fixed user-facing hint.
    ''' </summary>
    Friend Function LoginF() As String

        Dim rezultat As String = ""
        Dim loginStream As IO.Stream = Nothing

        ' Generate the JSON request
        loginStream = GenerisiLogin()

        ' Now send the request
        Dim httpWResponse As Net.HttpWebResponse = Nothing
        Dim httpWStream As IO.Stream = Nothing
        Dim zahtjevHttp As Net.HttpWebRequest = Nothing

        Dim adresa As String = String.Format("https://{0}", zingSERVER)
        Dim Uspjesno As Boolean = False

        Try
            zahtjevHttp = CType(Net.WebRequest.Create(adresa), Net.HttpWebRequest)
            zahtjevHttp.Method = "POST"
            zahtjevHttp.Timeout = 7000
            ' No Authorization header is added here, because login is the call that obtains the
            ' token.
            zahtjevHttp.ContentType = "application/json"

            Uspjesno = KopirajNaServer(loginStream, zahtjevHttp.GetRequestStream())

            Uspjesno = True

        Catch ex As Exception
            Uspjesno = False
            rezultat = ex.Message
            ' Matching is on the exception text. A 500 response or "The operation has timed out"
            ' both map to the server-unreachable hint, and any other message passes through
            ' unchanged.
            If rezultat.Contains("500") OrElse rezultat.Contains("timed out") Then
                rezultat = "Ne može se izvršiti prijava na ZING Server!" & Environment.NewLine & "Provjerite da li ZING Server radi."
            End If
        End Try

        If loginStream IsNot Nothing Then
            loginStream.Close()
            loginStream.Dispose()
        End If

        Try
            If Uspjesno = True Then

                ' GetResponse throws WebException for non-success HTTP statuses. An error reply
                ' therefore never reaches the deserializer; it is handled by the WebException
                ' branch instead.
                httpWResponse = CType(zahtjevHttp.GetResponse, Net.HttpWebResponse)
                System.Threading.Thread.Sleep(100)
                httpWStream = httpWResponse.GetResponseStream()

                Dim readerStreama As IO.StreamReader = New IO.StreamReader(httpWStream)
                Dim loginResult As String = readerStreama.ReadToEnd
                readerStreama.Close()

                'CONVERT STRING TO STREAM
                Using rdrStream As New IO.MemoryStream(Encoding.Unicode.GetBytes(loginResult))
                    'CREATE AN INSTANCE OF OUR JSON SERIALIZER (DATACONTRACTJSONSERIALIZER)
                    Dim ser As New DataContractJsonSerializer(GetType(LoginOdgovor))
                    'DESERIALIZE STREAM TO VB OBJECT
                    Dim read As LoginOdgovor = ser.ReadObject(rdrStream)
                    ' Every later request sends this value as its Authorization header.
                    zingLoginVecImamToken = read.JWT
                    rdrStream.Close()

                End Using

            End If

        Catch ex As Net.WebException
            Uspjesno = False
            rezultat = ex.Message
            ' This second mapping covers failures while receiving the reply, and gives a different
            ' hint about the Internet connection.
            If rezultat.Contains("500") OrElse rezultat.Contains("timed out") Then
                rezultat = "ZING Server ne može izvršiti verifikaciju. Provjerite svoju Internet konekciju!"
            End If
        Catch ex As Exception
            Uspjesno = False
            rezultat = ex.Message
        End Try
        Try
            If httpWStream IsNot Nothing Then
                httpWStream.Close()
                httpWStream.Dispose()
            End If
            If httpWResponse IsNot Nothing Then
                httpWResponse.Close()
                httpWResponse.Dispose()
            End If

        Catch ex As Exception

        End Try

        If Uspjesno = True AndAlso Not zahtjevHttp Is Nothing Then
            zahtjevHttp.GetRequestStream.Close()
        End If
        Return rezultat
    End Function
    ''' <summary>
    ''' Wrapper exposing the private HasDeviceRegistration to the rest of the assembly.
    ''' </summary>
    Friend Function DaLiJeUredjajRegistrovan() As String
        Return HasDeviceRegistration()
    End Function
    ''' <summary>
    ''' Asks the server whether this device is registered. It returns "Uredjaj registrovan, TS:"
    ''' plus the TS value, "Nije registrovan", "Uredjaj nije registrovan" when sending failed, or an
    ''' "ERROR: " text when receiving or parsing failed.
    ''' </summary>
    Private Function HasDeviceRegistration() As String
        Dim rezultat As String = "Nope"

        Dim hasDeviceReg As New HasDeviceRegistration
        ' The payload object is serialized as constructed, with no fields filled in here.
        Dim hasDevPayload As New HasDeviceRegistration.HasDeviceRegPayload

        With hasDeviceReg
            .method = "HasDeviceRegistration"
            .payload = hasDevPayload
        End With
        ' Generate the JSON request
        Dim ser As New DataContractJsonSerializer(GetType(HasDeviceRegistration))
        Dim registracijaStream As New IO.MemoryStream()
        ser.WriteObject(registracijaStream, hasDeviceReg)
        registracijaStream.Position = 0
        ' Now send the request
        Dim httpWResponse As Net.HttpWebResponse = Nothing
        Dim httpWStream As IO.Stream = Nothing
        Dim zahtjevHttp As Net.HttpWebRequest = Nothing

        Dim adresa As String = String.Format("https://{0}", zingSERVER)
        Dim Uspjesno As Boolean = False

        Try
            zahtjevHttp = CType(Net.WebRequest.Create(adresa), Net.HttpWebRequest)
            zahtjevHttp.Method = "POST"
            zahtjevHttp.Timeout = 7000
            zahtjevHttp.Headers.Add(Net.HttpRequestHeader.Authorization, zingLoginVecImamToken)
            zahtjevHttp.ContentType = "application/json"

            Uspjesno = KopirajNaServer(registracijaStream, zahtjevHttp.GetRequestStream())

            Uspjesno = True

        Catch ex As Exception
            Uspjesno = False
            rezultat = "ERROR: " & ex.Message
        End Try

        If registracijaStream IsNot Nothing Then
            registracijaStream.Close()
            registracijaStream.Dispose()
        End If

        Try
            If Uspjesno = True Then


                httpWResponse = CType(zahtjevHttp.GetResponse, Net.HttpWebResponse)
                Threading.Thread.Sleep(100)
                httpWStream = httpWResponse.GetResponseStream

                Dim sr As New IO.StreamReader(httpWStream)
                Dim klijentREG As String = sr.ReadToEnd
                sr.Close()

                'CONVERT STRING TO STREAM
                Using DevicereadStream As New IO.MemoryStream(Encoding.Unicode.GetBytes(klijentREG))
                    'CREATE AN INSTANCE OF OUR JSON SERIALIZER (DATACONTRACTJSONSERIALIZER)
                    Dim Regser As New DataContractJsonSerializer(GetType(HasDeviceRegistrationOdgovor))
                    'DESERIALIZE STREAM TO VB OBJECT
                    Dim DeviceRegRead As HasDeviceRegistrationOdgovor = Regser.ReadObject(DevicereadStream)

                    If DeviceRegRead.Result = True Then
                        rezultat = "Uredjaj registrovan, TS:" & DeviceRegRead.TS
                    Else
                        rezultat = "Nije registrovan"
                    End If

                    DevicereadStream.Close()
                End Using

            Else
                ' Reached when sending failed. This overwrites the ERROR text set by the first
                ' Catch, so a send failure returns "Uredjaj nije registrovan" rather than an ERROR
                ' message.
                rezultat = "Uredjaj nije registrovan"
            End If

        Catch ex As Net.WebException
            Uspjesno = False
            rezultat = ex.Message
            If rezultat.Contains("500") OrElse rezultat.Contains("timed out") Then
                rezultat = "ERROR: ZING Server ne može izvršiti verifikaciju. Provjerite svoju Internet konekciju!"
            Else
                rezultat = "ERROR: " & ex.Message
            End If
        Catch ex As Exception
            Uspjesno = False
            rezultat = "ERROR: " & ex.Message
        End Try
        Try
            If httpWStream IsNot Nothing Then
                httpWStream.Close()
                httpWStream.Dispose()
            End If
            If httpWResponse IsNot Nothing Then
                httpWResponse.Close()
                httpWResponse.Dispose()
            End If

        Catch ex As Exception

        End Try

        If Uspjesno = True AndAlso Not zahtjevHttp Is Nothing Then
            zahtjevHttp.GetRequestStream.Close()
        End If
        Return rezultat
    End Function
    ''' <summary>
    ''' Asks the server to refund the given payment order and reports the reply's status and message
    ''' through the request callback. Failures are reported the same way with status 500. Needs
    ''' clientForm and _callRequestClient to be set.
    ''' </summary>
    Friend Sub RefundPaymentF(OPAOrderID As Long)

        Dim Refp As New RefundPayment
        Dim RPayloadp As New RefundPayload

        With Refp
            .method = "RefundPayment"
            .payload = RPayloadp
        End With
        With RPayloadp
            .PaymentOrderID = OPAOrderID
        End With

        'TO MEMORYSTREAM THE JSON REQUEST DATA
        Dim Refpser As New DataContractJsonSerializer(GetType(RefundPayment))
        Dim Refp1Stream As New IO.MemoryStream()
        Refpser.WriteObject(Refp1Stream, Refp)
        Refp1Stream.Position = 0

        'SEND THE REQUEST
        Dim RefpHttpWResponse As Net.HttpWebResponse = Nothing
        Dim RefpHttpWStream As IO.Stream = Nothing
        Dim RefpHttpWebRequest As Net.HttpWebRequest = Nothing

        Dim adresa As String = String.Format("https://{0}", zingSERVER)
        Dim Uspjesno As Boolean = False
        Try


            RefpHttpWebRequest = CType(Net.WebRequest.Create(adresa), Net.HttpWebRequest)
            RefpHttpWebRequest.Method = "POST"
            RefpHttpWebRequest.Timeout = 7000
            RefpHttpWebRequest.Headers.Add(Net.HttpRequestHeader.Authorization, zingLoginVecImamToken)
            RefpHttpWebRequest.ContentType = "application/json"

            Uspjesno = KopirajNaServer(Refp1Stream, RefpHttpWebRequest.GetRequestStream())

            Uspjesno = True

        Catch ex As Exception
            Uspjesno = False
            ' Invoke blocks until the form's callback returns, so the form has seen the failure
            ' before this method continues.
            clientForm.Invoke(_callRequestClient, 500, "Ne može se izvršiti prijava na OPA Server!" & Environment.NewLine & "Provjerite da li OPA Server radi.", "")
        End Try

        If Refp1Stream IsNot Nothing Then
            Refp1Stream.Close()
            Refp1Stream.Dispose()
        End If

        Try
            If Uspjesno = True Then


                RefpHttpWResponse = CType(RefpHttpWebRequest.GetResponse, Net.HttpWebResponse)
                System.Threading.Thread.Sleep(100)
                RefpHttpWStream = RefpHttpWResponse.GetResponseStream()

                Dim readerStreama As IO.StreamReader = New IO.StreamReader(RefpHttpWStream)
                Dim cpResult As String = readerStreama.ReadToEnd
                readerStreama.Close()

                'CONVERT STRING TO STREAM
                Using cpReadStream1 As New IO.MemoryStream(Encoding.Unicode.GetBytes(cpResult))
                    'CREATE AN INSTANCE OF OUR JSON SERIALIZER (DATACONTRACTJSONSERIALIZER)
                    Dim cpser As New DataContractJsonSerializer(GetType(RefundOdgovor))
                    'DESERIALIZE STREAM TO VB OBJECT
                    Dim cpRead As RefundOdgovor = cpser.ReadObject(cpReadStream1)
                    ' Forwards the server's own status code and message. The form receives these
                    ' on the same callback as the locally chosen 500.
                    clientForm.Invoke(_callRequestClient, cpRead.Status, cpRead.Message, "")
                    System.Threading.Thread.Sleep(1)
                    cpReadStream1.Close()

                End Using

            End If

        Catch ex As Net.WebException
            Uspjesno = False

            If ex.Message.Contains("500") OrElse ex.Message.Contains("timed out") Then
                clientForm.Invoke(_callRequestClient, 500, "OPA Server ne može izvršiti verifikaciju. Provjerite svoju Internet konekciju!", "")
            Else
                clientForm.Invoke(_callRequestClient, 500, ex.Message, "")
            End If

        Catch ex As Exception
            Uspjesno = False
            clientForm.Invoke(_callRequestClient, 500, ex.Message, "")
        End Try
        Try
            If RefpHttpWStream IsNot Nothing Then
                RefpHttpWStream.Close()
                RefpHttpWStream.Dispose()
            End If
            If RefpHttpWResponse IsNot Nothing Then
                RefpHttpWResponse.Close()
                RefpHttpWResponse.Dispose()
            End If

        Catch ex As Exception

        End Try

        If Uspjesno = True AndAlso Not RefpHttpWebRequest Is Nothing Then
            RefpHttpWebRequest.GetRequestStream.Close()
        End If


    End Sub

    ''' <summary>
    ''' Creates a QR payment request for the given amount and reports the server's status and
    ''' message through the request callback. jeLiPOSQR is sent as the HWPOS flag of the payload.
    ''' </summary>
    Friend Sub RequestQRPaymentF(sumaRacuna As String, dodatnaPoruka As String, jeLiPOSQR As Boolean)

        ' An empty or Nothing message is replaced with a fixed default text before sending.
        If String.IsNullOrEmpty(dodatnaPoruka) Then
            dodatnaPoruka = "lorneTra Cloud izdavanje racuna"
        End If
        Dim RequestQRp As New RequestQRPayment
        Dim RequestQRpP As New RequestQRPayload

        With RequestQRp
            .method = "RequestQRPayment"
            .payload = RequestQRpP
        End With
        With RequestQRpP
            ' CDec parses with the current culture: "12,50" is 12.5 under a comma-decimal culture.
            ' Text that cannot be parsed throws here, before any request is made, and the
            ' exception is not caught in this method.
            .Amount = CDec(sumaRacuna)
            .Message = dodatnaPoruka
            .HWPOS = jeLiPOSQR

        End With

        'TO MEMORYSTREAM THE JSON REQUEST DATA
        Dim RequestQRpser As New DataContractJsonSerializer(GetType(RequestQRPayment))
        Dim RequestQRp1Stream As New IO.MemoryStream()
        RequestQRpser.WriteObject(RequestQRp1Stream, RequestQRp)
        RequestQRp1Stream.Position = 0

        'SEND THE REQUEST
        Dim RequestQRpHttpWResponse As Net.HttpWebResponse = Nothing
        Dim RequestQRpHttpWStream As IO.Stream = Nothing
        Dim RequestQRpHttpWebRequest As Net.HttpWebRequest = Nothing

        Dim adresa As String = String.Format("https://{0}", zingSERVER)
        Dim Uspjesno As Boolean = False
        Try


            RequestQRpHttpWebRequest = CType(Net.WebRequest.Create(adresa), Net.HttpWebRequest)
            RequestQRpHttpWebRequest.Method = "POST"
            RequestQRpHttpWebRequest.Timeout = 7000
            RequestQRpHttpWebRequest.Headers.Add(Net.HttpRequestHeader.Authorization, zingLoginVecImamToken)
            RequestQRpHttpWebRequest.ContentType = "application/json"

            Uspjesno = KopirajNaServer(RequestQRp1Stream, RequestQRpHttpWebRequest.GetRequestStream())

            Uspjesno = True

        Catch ex As Exception
            Uspjesno = False
            clientForm.Invoke(_callRequestClient, 500, "Ne može se izvršiti prijava na OPA Server!" & Environment.NewLine & "Provjerite da li OPA Server radi.", "")
        End Try

        If RequestQRp1Stream IsNot Nothing Then
            RequestQRp1Stream.Close()
            RequestQRp1Stream.Dispose()
        End If

        Try
            If Uspjesno = True Then


                RequestQRpHttpWResponse = CType(RequestQRpHttpWebRequest.GetResponse, Net.HttpWebResponse)
                System.Threading.Thread.Sleep(100)
                RequestQRpHttpWStream = RequestQRpHttpWResponse.GetResponseStream()

                Dim readerStreama As IO.StreamReader = New IO.StreamReader(RequestQRpHttpWStream)
                Dim cpResult As String = readerStreama.ReadToEnd
                readerStreama.Close()

                'CONVERT STRING TO STREAM
                Using cpReadStream1 As New IO.MemoryStream(Encoding.Unicode.GetBytes(cpResult))
                    'CREATE AN INSTANCE OF OUR JSON SERIALIZER (DATACONTRACTJSONSERIALIZER)
                    Dim cpser As New DataContractJsonSerializer(GetType(RequestQRPaymentOdgovor))
                    'DESERIALIZE STREAM TO VB OBJECT
                    Dim cpRead As RequestQRPaymentOdgovor = cpser.ReadObject(cpReadStream1)
                    ' Unlike GetQRPaymentF, this passes only status and message; the third
                    ' argument is empty.
                    clientForm.Invoke(_callRequestClient, cpRead.Status, cpRead.Message, "")
                    System.Threading.Thread.Sleep(1)
                    cpReadStream1.Close()

                End Using

            End If

        Catch ex As Net.WebException
            Uspjesno = False

            ' Same text match as the other methods: 500 or timeout messages become a connection
            ' hint, and anything else is forwarded as is. The status is 500 in both cases.
            If ex.Message.Contains("500") OrElse ex.Message.Contains("timed out") Then
                clientForm.Invoke(_callRequestClient, 500, "OPA Server ne može izvršiti verifikaciju. Provjerite svoju Internet konekciju!", "")
            Else
                clientForm.Invoke(_callRequestClient, 500, ex.Message, "")
            End If

        Catch ex As Exception
            Uspjesno = False
            clientForm.Invoke(_callRequestClient, 500, ex.Message, "")
        End Try
        Try
            If RequestQRpHttpWStream IsNot Nothing Then
                RequestQRpHttpWStream.Close()
                RequestQRpHttpWStream.Dispose()
            End If
            If RequestQRpHttpWResponse IsNot Nothing Then
                RequestQRpHttpWResponse.Close()
                RequestQRpHttpWResponse.Dispose()
            End If

        Catch ex As Exception

        End Try

        If Uspjesno = True AndAlso Not RequestQRpHttpWebRequest Is Nothing Then
            RequestQRpHttpWebRequest.GetRequestStream.Close()
        End If


    End Sub

    ''' <summary>
    ''' Builds a fresh GetQRPayment request stream for one poll. GetQRPaymentF disposes each stream
    ''' after sending it, so a new one is needed on every pass.
    ''' </summary>
    Private Function GenerisiGetQRPayment(ulazniQRcodeID As String) As IO.Stream
        Dim GetQRp As New GetQRPayment
        Dim GetQRpP As New GetQRPayload

        With GetQRp
            .method = "GetQRPayment"
            .payload = GetQRpP
        End With
        With GetQRpP
            .QrcodeID = ulazniQRcodeID

        End With

        'TO MEMORYSTREAM THE JSON REQUEST DATA
        Dim GetQRpser As New DataContractJsonSerializer(GetType(GetQRPayment))
        Dim GetQRp1Stream As New IO.MemoryStream()
        GetQRpser.WriteObject(GetQRp1Stream, GetQRp)
        GetQRp1Stream.Position = 0

        Return GetQRp1Stream
    End Function
    ''' <summary>
    ''' Polls the payment status for one QR code about once a second and reports each reply to the
    ''' form through _callClient. Each pass is independent: an error is reported and the next pass
    ''' still runs. The loop does not stop on END; it runs all passes and then sends a closing
    ''' TIMEOUT callback.
    ''' </summary>
    Friend Sub GetQRPaymentF(ulazniQRcodeID As String)
        'SEND THE REQUEST
        Dim Counta As Integer = 0
        ' 0 To 120 is inclusive, giving 121 passes. At about one second of waiting per pass, plus
        ' up to a 7 s request timeout, the method blocks its thread for at least two minutes.
        For Counta = 0 To 120
            Dim Vrijeme As DateTime
            ' Waits by sleeping 1 ms at a time until the clock passes now plus one second, rather
            ' than with a single long Sleep.
            Vrijeme = DateAdd(DateInterval.Second, 1, DateTime.Now())
            Do
                System.Threading.Thread.Sleep(1)
            Loop Until Date.Now > Vrijeme
            Dim GetQRpStream As IO.Stream = Nothing
            GetQRpStream = GenerisiGetQRPayment(ulazniQRcodeID)
            Dim GetQRpHttpWResponse As Net.HttpWebResponse = Nothing
            Dim GetQRpHttpWStream As IO.Stream = Nothing
            Dim GetQRpHttpWebRequest As Net.HttpWebRequest = Nothing

            Dim adresa As String = String.Format("https://{0}", zingSERVER)
            Dim Uspjesno As Boolean = False
            Try


                GetQRpHttpWebRequest = CType(Net.WebRequest.Create(adresa), Net.HttpWebRequest)
                GetQRpHttpWebRequest.Method = "POST"
                GetQRpHttpWebRequest.Timeout = 7000
                GetQRpHttpWebRequest.Headers.Add(Net.HttpRequestHeader.Authorization, zingLoginVecImamToken)
                GetQRpHttpWebRequest.ContentType = "application/json"

                Uspjesno = KopirajNaServer(GetQRpStream, GetQRpHttpWebRequest.GetRequestStream())

                Uspjesno = True

            Catch ex As Exception
                Uspjesno = False
                If ex.Message.Contains("500") OrElse ex.Message.Contains("timed out") Then
                    ' Send failures use the TIMEOUT state with status 500, zeroed ID, amount and
                    ' date, and "qr" as the QR code ID.
                    clientForm.Invoke(_callClient, "TIMEOUT", 0, "0", "OPA Server ne može izvršiti verifikaciju. Provjerite svoju Internet konekciju!", 0D, 500, 0, "qr")
                Else
                    clientForm.Invoke(_callClient, "TIMEOUT", 0, "0", ex.Message, 0D, 500, 0, "qr")
                End If
            End Try

            If GetQRpStream IsNot Nothing Then
                GetQRpStream.Close()
                GetQRpStream.Dispose()
            End If

            Try
                If Uspjesno = True Then


                    ' Each pass makes a separate HTTP request. The per-pass response and stream
                    ' are closed below before the next pass starts.
                    GetQRpHttpWResponse = CType(GetQRpHttpWebRequest.GetResponse, Net.HttpWebResponse)
                    System.Threading.Thread.Sleep(100)
                    GetQRpHttpWStream = GetQRpHttpWResponse.GetResponseStream()

                    Dim readerStreama As IO.StreamReader = New IO.StreamReader(GetQRpHttpWStream)
                    Dim cpResult As String = readerStreama.ReadToEnd
                    readerStreama.Close()

                    'CONVERT STRING TO STREAM
                    Using cpReadStream1 As New IO.MemoryStream(Encoding.Unicode.GetBytes(cpResult))
                        'CREATE AN INSTANCE OF OUR JSON SERIALIZER (DATACONTRACTJSONSERIALIZER)
                        Dim cpser As New DataContractJsonSerializer(GetType(GetQRPaymentOdgovor))
                        'DESERIALIZE STREAM TO VB OBJECT
                        Dim cpRead As GetQRPaymentOdgovor = cpser.ReadObject(cpReadStream1)

                        ' Outcome mapping: top-level 101 with order status 102 gives END with the
                        ' payment order's ID. 101 with 103 gives ODBIJEN with the order status as
                        ' the status. Any other order status under 101, or a top-level 100, gives
                        ' WAIT with the request ID. Any other top-level status gives NEPOZNATO. If
                        ' PaymentOrder is Nothing under 101, the access throws and the form gets
                        ' ERROR instead.
                        If cpRead.Status = 101 Then 'Newly created QR Payment Request
                            If cpRead.PaymentOrder.Status = 102 Then 'PaymentRequest is payed

                                ' END passes the top-level status (101), not the order status 102,
                                ' so only the state text tells END apart from WAIT.
                                clientForm.Invoke(_callClient, "END", cpRead.PaymentOrder.ID, cpRead.AccountNumber, cpRead.Message, cpRead.Amount, cpRead.Status, cpRead.DateTime, cpRead.QRCodeID)
                                System.Threading.Thread.Sleep(1)
                            ElseIf cpRead.PaymentOrder.Status = 103 Then 'PaymentRequest is odbijen

                                clientForm.Invoke(_callClient, "ODBIJEN", cpRead.PaymentOrder.ID, cpRead.AccountNumber, cpRead.Message, cpRead.Amount, cpRead.PaymentOrder.Status, cpRead.DateTime, cpRead.QRCodeID)
                                System.Threading.Thread.Sleep(1)
                            Else
                                clientForm.Invoke(_callClient, "WAIT", cpRead.ID, cpRead.AccountNumber, cpRead.Message, cpRead.Amount, cpRead.Status, cpRead.DateTime, cpRead.QRCodeID)
                                System.Threading.Thread.Sleep(1)

                            End If
                        ElseIf cpRead.Status = 100 Then
                            clientForm.Invoke(_callClient, "WAIT", cpRead.ID, cpRead.AccountNumber, cpRead.Message, cpRead.Amount, cpRead.Status, cpRead.DateTime, cpRead.QRCodeID)
                            System.Threading.Thread.Sleep(1)
                        Else
                            clientForm.Invoke(_callClient, "NEPOZNATO", cpRead.ID, cpRead.AccountNumber, cpRead.Message, cpRead.Amount, cpRead.Status, cpRead.DateTime, cpRead.QRCodeID)
                            System.Threading.Thread.Sleep(1)

                        End If
                        cpReadStream1.Close()

                    End Using

                End If

            Catch ex As Net.WebException
                Uspjesno = False
                If ex.Message.Contains("500") OrElse ex.Message.Contains("timed out") Then
                    ' A WebException from GetResponse, including any non-success HTTP status, is
                    ' also reported as TIMEOUT with status 500.
                    clientForm.Invoke(_callClient, "TIMEOUT", 0, "0", "OPA Server ne može izvršiti verifikaciju. Provjerite svoju Internet konekciju!", 0D, 500, 0, "qr")
                Else
                    clientForm.Invoke(_callClient, "TIMEOUT", 0, "0", ex.Message, 0D, 500, 0, "qr")
                End If
            Catch ex As Exception
                ' Any other failure, such as a deserialization error or a missing PaymentOrder, is
                ' reported as ERROR. The clientForm checks make a form-less instance skip the
                ' report here instead of throwing.
                Uspjesno = False
                If ex.Message.Contains("Thread was being aborted") Then
                    If clientForm IsNot Nothing Then
                        clientForm.Invoke(_callClient, "ERROR", 0, "0", ex.Message, 0D, 500, 0, "qr")
                    End If
                Else
                    If clientForm IsNot Nothing Then
                        clientForm.Invoke(_callClient, "ERROR", 0, "0", ex.Message, 0D, 500, 0, "qr")
                    End If
                End If
            End Try
            Try
                If GetQRpHttpWStream IsNot Nothing Then
                    GetQRpHttpWStream.Close()
                    GetQRpHttpWStream.Dispose()
                End If
                If GetQRpHttpWResponse IsNot Nothing Then
                    GetQRpHttpWResponse.Close()
                    GetQRpHttpWResponse.Dispose()
                End If

            Catch ex As Exception

            End Try

            If Uspjesno = True AndAlso Not GetQRpHttpWebRequest Is Nothing Then
                GetQRpHttpWebRequest.GetRequestStream.Close()
            End If

        Next
        ' Closing callback after all passes. Its status is 0 rather than 500, which separates the
        ' end of polling from the per-pass failures above.
        clientForm.Invoke(_callClient, "TIMEOUT", 0, "0", "TIMEOUT", 0D, 0, 0, "qr")
        System.Threading.Thread.Sleep(1)
    End Sub

    ''' <summary>
    ''' Fetches the point-of-sale QR value and returns it wrapped as {"qrcodeID":"&lt;value&gt;"},
    ''' or an "ERROR: " text on failure. The payload is sent with no fields filled in.
    ''' </summary>
    Friend Function GenerisiPOSQR() As String
        Dim rezultat As String = ""

        Dim posqrZahtjev As New GetPOSQR
        Dim posqrPayload As New GetPOSQR.GetPOSQRPayload

        With posqrZahtjev
            .method = "GetPOSQR"
            .payload = posqrPayload
        End With


        ' Generate the JSON request
        Dim ser As New DataContractJsonSerializer(GetType(GetPOSQR))
        Dim getPOSQRStream As New IO.MemoryStream()
        ser.WriteObject(getPOSQRStream, posqrZahtjev)
        getPOSQRStream.Position = 0
        ' Now send the request
        Dim httpWResponse As Net.HttpWebResponse = Nothing
        Dim httpWStream As IO.Stream = Nothing
        Dim zahtjevHttp As Net.HttpWebRequest = Nothing

        Dim adresa As String = String.Format("https://{0}", zingSERVER)
        Dim Uspjesno As Boolean = False

        Try
            zahtjevHttp = CType(Net.WebRequest.Create(adresa), Net.HttpWebRequest)
            zahtjevHttp.Method = "POST"
            zahtjevHttp.Timeout = 7000
            zahtjevHttp.Headers.Add(Net.HttpRequestHeader.Authorization, zingLoginVecImamToken)
            zahtjevHttp.ContentType = "application/json"

            Uspjesno = KopirajNaServer(getPOSQRStream, zahtjevHttp.GetRequestStream())

            Uspjesno = True

        Catch ex As Exception
            Uspjesno = False
            rezultat = "ERROR: " & ex.Message
        End Try

        If getPOSQRStream IsNot Nothing Then
            getPOSQRStream.Close()
            getPOSQRStream.Dispose()
        End If

        Try
            If Uspjesno = True Then


                httpWResponse = CType(zahtjevHttp.GetResponse, Net.HttpWebResponse)
                Threading.Thread.Sleep(100)
                httpWStream = httpWResponse.GetResponseStream

                Dim sr As New IO.StreamReader(httpWStream)
                Dim klijentREG As String = sr.ReadToEnd
                sr.Close()

                'CONVERT STRING TO STREAM
                Using POSQRreadStream As New IO.MemoryStream(Encoding.Unicode.GetBytes(klijentREG))
                    'CREATE AN INSTANCE OF OUR JSON SERIALIZER (DATACONTRACTJSONSERIALIZER)
                    Dim POSQRser As New DataContractJsonSerializer(GetType(GetPOSQROdgovor))
                    'DESERIALIZE STREAM TO VB OBJECT
                    Dim POSQRRead As GetPOSQROdgovor = POSQRser.ReadObject(POSQRreadStream)

                    ' The result is JSON built by hand, not through the serializer, and the QR
                    ' value is inserted without JSON escaping.
                    Dim sbReg As New StringBuilder
                    sbReg.Append("{")
                    sbReg.Append(Chr(34))
                    sbReg.Append("qrcodeID")
                    sbReg.Append(Chr(34))
                    sbReg.Append(":")
                    sbReg.Append(Chr(34))

                    ' AppendLine adds a line break after the trimmed QR value, and the Replace
                    ' below strips it again. For example, a QR of " AB12 " yields
                    ' {"qrcodeID":"AB12"}.
                    sbReg.AppendLine(POSQRRead.QR.Trim)
                    sbReg.Append(Chr(34))
                    sbReg.Append("}")
                    rezultat = sbReg.ToString
                    rezultat = rezultat.Replace(vbNewLine, "")
                    POSQRreadStream.Close()
                End Using

            End If

        Catch ex As Net.WebException
            Uspjesno = False
            rezultat = ex.Message
            If rezultat.Contains("500") OrElse rezultat.Contains("timed out") Then
                rezultat = "ERROR: OPA Server ne može izvršiti verifikaciju. Provjerite svoju Internet konekciju!"
            Else
                rezultat = "ERROR: " & ex.Message
            End If
        Catch ex As Exception
            Uspjesno = False
            rezultat = "ERROR: " & ex.Message
        End Try
        Try
            If httpWStream IsNot Nothing Then
                httpWStream.Close()
                httpWStream.Dispose()
            End If
            If httpWResponse IsNot Nothing Then
                httpWResponse.Close()
                httpWResponse.Dispose()
            End If

        Catch ex As Exception

        End Try

        If Uspjesno = True AndAlso Not zahtjevHttp Is Nothing Then
            zahtjevHttp.GetRequestStream.Close()
        End If
        Return rezultat
    End Function
    ''' <summary>
    ''' Wraps any text in the same one-field JSON shape as GenerisiPOSQR: "AB12" gives
    ''' {"qrcodeID":"AB12"}. The value is inserted verbatim, with no trimming or JSON escaping, and
    ''' no server call is made.
    ''' </summary>
    Friend Shared Function GenerisiQRcode(ulaznaPoruka As String) As String

        Dim sbReq As New StringBuilder
        sbReq.Append("{")
        sbReq.Append(Chr(34))
        sbReq.Append("qrcodeID")
        sbReq.Append(Chr(34))
        sbReq.Append(":")
        sbReq.Append(Chr(34))
        sbReq.Append(ulaznaPoruka)
        sbReq.Append(Chr(34))
        sbReq.Append("}")

        Return sbReq.ToString
    End Function
    ''' <summary>
    ''' Asks the server to cancel a payment request by ID and returns the reply's Status as text. If
    ''' sending fails, the result is an empty string with no message. Failures while receiving
    ''' return the exception message or a fixed connection hint.
    ''' </summary>
    Friend Function CancelPaymentRequestF(reqID As Integer) As String
        Dim rezultat As String = ""
        Dim cpReq As New CancelPaymentRequest
        Dim cpReqPayload As New CancelPaymentPayload

        With cpReq
            .method = "CancelPaymentRequest"
            .payload = cpReqPayload
        End With
        With cpReqPayload
            .RequestID = reqID
            ' The cancellation message is a fixed text, not taken from the caller.
            .Message = "Otakzano"
        End With

        'TO MEMORYSTREAM THE JSON REQUEST DATA
        Dim cpSerializer As New DataContractJsonSerializer(GetType(CancelPaymentRequest))
        Dim cpStream1 As New IO.MemoryStream()
        cpSerializer.WriteObject(cpStream1, cpReq)
        cpStream1.Position = 0

        'SEND THE REQUEST
        Dim cpHttpWResponse As Net.HttpWebResponse = Nothing
        Dim cpHttpWStream As IO.Stream = Nothing
        Dim cpHttpWebRequest As Net.HttpWebRequest = Nothing

        Dim adresa As String = String.Format("https://{0}", zingSERVER)
        Dim Uspjesno As Boolean = False

        Try
            cpHttpWebRequest = CType(Net.WebRequest.Create(adresa), Net.HttpWebRequest)
            cpHttpWebRequest.Method = "POST"
            cpHttpWebRequest.Timeout = 7000
            cpHttpWebRequest.Headers.Add(Net.HttpRequestHeader.Authorization, zingLoginVecImamToken)
            cpHttpWebRequest.ContentType = "application/json"

            Uspjesno = KopirajNaServer(cpStream1, cpHttpWebRequest.GetRequestStream())

            Uspjesno = True

        Catch ex As Exception
            ' No message is recorded here, so a send failure returns the initial empty string.
            Uspjesno = False
        End Try

        If cpStream1 IsNot Nothing Then
            cpStream1.Close()
            cpStream1.Dispose()
        End If

        Try
            If Uspjesno = True Then

                cpHttpWResponse = CType(cpHttpWebRequest.GetResponse, Net.HttpWebResponse)
                System.Threading.Thread.Sleep(100)
                cpHttpWStream = cpHttpWResponse.GetResponseStream()

                Dim readerStreama As IO.StreamReader = New IO.StreamReader(cpHttpWStream)
                Dim cpResult As String = readerStreama.ReadToEnd
                readerStreama.Close()

                'CONVERT STRING TO STREAM
                Using cpReadStream1 As New IO.MemoryStream(Encoding.Unicode.GetBytes(cpResult))
                    'CREATE AN INSTANCE OF OUR JSON SERIALIZER (DATACONTRACTJSONSERIALIZER)
                    Dim cpser As New DataContractJsonSerializer(GetType(CancelPaymentOdgovor))
                    'DESERIALIZE STREAM TO VB OBJECT
                    Dim cpRead As CancelPaymentOdgovor = cpser.ReadObject(cpReadStream1)

                    rezultat = cpRead.Status
                    cpReadStream1.Close()

                End Using

            End If

        Catch ex As Net.WebException
            Uspjesno = False
            rezultat = ex.Message
            If rezultat.Contains("500") OrElse rezultat.Contains("timed out") Then
                rezultat = "OPA Server ne može izvršiti verifikaciju. Provjerite svoju Internet konekciju!"
            End If
        Catch ex As Exception
            Uspjesno = False
            rezultat = ex.Message
        End Try
        Try
            If cpHttpWStream IsNot Nothing Then
                cpHttpWStream.Close()
                cpHttpWStream.Dispose()
            End If
            If cpHttpWResponse IsNot Nothing Then
                cpHttpWResponse.Close()
                cpHttpWResponse.Dispose()
            End If

        Catch ex As Exception

        End Try

        If Uspjesno = True AndAlso Not cpHttpWebRequest Is Nothing Then
            cpHttpWebRequest.GetRequestStream.Close()
        End If

        Return rezultat
    End Function
    ''' <summary>
    ''' Sends "Tick" to the form's TickCallback about once a second, 126 times (0 To 125), blocking
    ''' the calling thread for just over two minutes. Needs an instance built for poszingform, since
    ''' only then is _callTickClient set.
    ''' </summary>
    Friend Sub OsvjezavnjeProzora()

        Dim Counta As Integer = 0
        For Counta = 0 To 125
            Dim Vrijeme As DateTime
            Vrijeme = DateAdd(DateInterval.Second, 1, DateTime.Now())
            Do
                System.Threading.Thread.Sleep(1)
            Loop Until Date.Now > Vrijeme
            ' Invoke waits for TickCallback to finish, so a slow callback stretches the interval
            ' beyond one second.
            clientForm.Invoke(_callTickClient, "Tick")
            System.Threading.Thread.Sleep(1)
        Next

    End Sub

    ''' <summary>
    ''' Requests the list of payment requests filtered by transaction type, start and end date
    ''' values, and status. All four are copied into the filter unchanged, nested as request, then
    ''' payload, then filter.
    ''' </summary>
    Friend Function GetPaymentRequestsF(tipTransakcija As Short, startDatum As Long, endDatum As Long, Status As Short) As String
        Dim gprq As New GetPaymentRequests
        Dim gprp As New GetPaymentRequestsPayload
        Dim gprf As New GPRPayloadFilter

        With gprq
            .method = "GetPaymentRequests"
            .payload = gprp
        End With
        With gprp
            .filter = gprf
        End With
        With gprf
            .Type = tipTransakcija
            .StartDate = startDatum
            .EndDate = endDatum
            .Status = Status
        End With

        'TO MEMORYSTREAM THE JSON REQUEST DATA
        Dim gprqser As New DataContractJsonSerializer(GetType(GetPaymentRequests))
        Dim gprq1Stream As New IO.MemoryStream()
        gprqser.WriteObject(gprq1Stream, gprq)
        gprq1Stream.Position = 0

        'SEND THE REQUEST
        Dim gprqHttpWResponse As Net.HttpWebResponse = Nothing
        Dim gprqHttpWStream As IO.Stream = Nothing
        Dim gprqHttpWebRequest As Net.HttpWebRequest = Nothing

        Dim adresa As String = String.Format("https://{0}", zingSERVER)
        Dim Uspjesno As Boolean = False
        Dim rezultat As String = ""
        Try


            gprqHttpWebRequest = CType(Net.WebRequest.Create(adresa), Net.HttpWebRequest)
            gprqHttpWebRequest.Method = "POST"
            gprqHttpWebRequest.Timeout = 7000
            gprqHttpWebRequest.Headers.Add(Net.HttpRequestHeader.Authorization, zingLoginVecImamToken)
            gprqHttpWebRequest.ContentType = "application/json"

            Uspjesno = KopirajNaServer(gprq1Stream, gprqHttpWebRequest.GetRequestStream())

            Uspjesno = True

        Catch ex As Exception
            Uspjesno = False
        End Try

        If gprq1Stream IsNot Nothing Then
            gprq1Stream.Close()
            gprq1Stream.Dispose()
        End If

        Try
            If Uspjesno = True Then


                gprqHttpWResponse = CType(gprqHttpWebRequest.GetResponse, Net.HttpWebResponse)
                System.Threading.Thread.Sleep(100)
                gprqHttpWStream = gprqHttpWResponse.GetResponseStream()

                Dim readerStreama As IO.StreamReader = New IO.StreamReader(gprqHttpWStream)
                Dim gprqResult As String = readerStreama.ReadToEnd
                readerStreama.Close()

                'CONVERT STRING TO STREAM
                Using gprqReadStream1 As New IO.MemoryStream(Encoding.Unicode.GetBytes(gprqResult))
                    'CREATE AN INSTANCE OF OUR JSON SERIALIZER (DATACONTRACTJSONSERIALIZER)
                    Dim gprqOdgSer As New DataContractJsonSerializer(GetType(GetPaymentRequestOdgovor))
                    'DESERIALIZE STREAM TO VB OBJECT
                    Dim gprqRead As GetPaymentRequestOdgovor = gprqOdgSer.ReadObject(gprqReadStream1)
                    Dim ulist As GetQRPaymentOdgovor() = gprqRead.List
                    For Each element As GetQRPaymentOdgovor In ulist
                    Next
                    gprqReadStream1.Close()

                End Using

            End If

        Catch ex As Net.WebException
            Uspjesno = False
        Catch ex As Exception
            Uspjesno = False
        End Try
        Try
            If gprqHttpWStream IsNot Nothing Then
                gprqHttpWStream.Close()
                gprqHttpWStream.Dispose()
            End If
            If gprqHttpWResponse IsNot Nothing Then
                gprqHttpWResponse.Close()
                gprqHttpWResponse.Dispose()
            End If

        Catch ex As Exception

        End Try

        If Uspjesno = True AndAlso Not gprqHttpWebRequest Is Nothing Then
            gprqHttpWebRequest.GetRequestStream.Close()
        End If
        Return rezultat
    End Function

    ''' <summary>
    ''' Sends the line items of the invoice identified by RMZID as SalesAnalytics data tied to the
    ''' given QR code ID. Returns an empty string when the server answers 201 or any status not
    ''' listed below, otherwise a message to show.
    ''' </summary>
    Friend Function PosaljiKompletRacunF(QRCodeIDRacuna As String, RMZID As Integer) As String

        Dim SalesAna As New SalesAnalytics
        Dim SalesAnaKOSTUR As New SalesAnalyticsKostur
        Dim SalesAnaPayload As List(Of SalesAnalyticsPayload) = New List(Of SalesAnalyticsPayload)
        Dim SalesPayloadStavka As SalesAnalyticsPayload
        Dim SalesPayloadAddData As New SalesAnaliticsAdditional
        Dim dtStavke As New DataTable("StavkeRacuna")
        Dim counter As Integer
        Dim porukaTekst As String = ""
        ' Line items come from the local SQL source or the regular one, according to the global
        ' POSKasaLokalniSQL. The rest of the method reads the same column names from either
        ' result.
        If POSKasaLokalniSQL = True Then
            dtStavke = classPOSKasa.UcitajRacun_ZING_LokalniSQL(RMZID)
        Else
            dtStavke = classPOSKasa.UcitajRacun_ZING(RMZID)
        End If

        SalesAna.method = "SalesAnalytics"
        SalesAnaKOSTUR.QrcodeID = QRCodeIDRacuna


        Dim ukupanIznos As Decimal = 0
        Dim ukupanPDV As Decimal = 0
        Dim ukupanPopust As Decimal = 0
        ' With no rows, or Nothing, payload and additionalData are never attached, so the request
        ' carries only the method name. The QR code ID sits in SalesAnaKOSTUR, which is attached
        ' only inside this block.
        If dtStavke IsNot Nothing AndAlso dtStavke.Rows.Count > 0 Then
            For counter = 0 To dtStavke.Rows.Count - 1
                'Zatim isto za svaku stavku
                SalesPayloadStavka = New SalesAnalyticsPayload
                ' Each row becomes one item. Text fields other than Description are assigned
                ' directly, and Decimal fields go through CDec; both throw on DBNull, and that
                ' exception is not caught in this method.
                SalesPayloadStavka.ItemCategory = dtStavke.Rows(counter)("AGP_NAZIV")
                SalesPayloadStavka.ItemDesc = dtStavke.Rows(counter)("ART_NAZIV")
                SalesPayloadStavka.Quantity = CDec(dtStavke.Rows(counter)("RMS_IZLAZ"))
                SalesPayloadStavka.Unit = dtStavke.Rows(counter)("ART_JM")
                SalesPayloadStavka.PricePerUnit = CDec(dtStavke.Rows(counter)("RMS_MPC"))
                SalesPayloadStavka.ItemAmount = CDec(dtStavke.Rows(counter)("RMS_IZLAZMPV"))
                SalesPayloadStavka.ProductCode = dtStavke.Rows(counter)("RMS_SIFRA")
                ' ItemAmount and TotalAmount both take RMS_IZLAZMPV.
                SalesPayloadStavka.TotalAmount = CDec(dtStavke.Rows(counter)("RMS_IZLAZMPV"))
                SalesPayloadStavka.Description = NullToPrazno(dtStavke.Rows(counter)("RMS_DODATNIOPIS"))
                SalesPayloadStavka.DiscountAmount = CDec(dtStavke.Rows(counter)("RMS_POPUSTV"))
                SalesPayloadStavka.DiscountRate = CDec(dtStavke.Rows(counter)("RMS_POPUSTPOS"))
                SalesPayloadStavka.TaxAmount = CDec(dtStavke.Rows(counter)("RMS_POREZ"))
                SalesPayloadStavka.TaxRate = CDec(dtStavke.Rows(counter)("RMS_POREZPOS"))

                ' Header totals are sums of per-row values, each passed through FMDec with 2. The
                ' tax total uses RMS_IZLAZPOREZV, while each item's TaxAmount uses RMS_POREZ.
                ukupanIznos += FMDec(CDec(dtStavke.Rows(counter)("RMS_IZLAZMPV")), 2)
                ukupanPDV += FMDec(CDec(dtStavke.Rows(counter)("RMS_IZLAZPOREZV")), 2)
                ukupanPopust += FMDec(CDec(dtStavke.Rows(counter)("RMS_POPUSTV")), 2)


                SalesAnaPayload.Add(SalesPayloadStavka)
            Next
            SalesAnaKOSTUR.payload = SalesAnaPayload
            SalesAna.payload = SalesAnaKOSTUR
            'OVO JE INFORMACIONA STAVKA
            SalesPayloadAddData.TotalAmount = ukupanIznos
            ' Invoice number, customer name and address come from the first row only. Billing and
            ' shipping addresses are filled from the same columns.
            SalesPayloadAddData.InvoiceNumber = NullToPrazno(dtStavke.Rows(0)("RMZ_DOK"))
            SalesPayloadAddData.Name = NullToPrazno(dtStavke.Rows(0)("P_NAZIV"))
            SalesPayloadAddData.Description = ""
            SalesPayloadAddData.BillToCity = NullToPrazno(dtStavke.Rows(0)("G_GRADIME"))
            SalesPayloadAddData.BillToCountry = NullToPrazno(dtStavke.Rows(0)("DrzavaIme"))
            SalesPayloadAddData.BillToLine = NullToPrazno(dtStavke.Rows(0)("P_ULICA"))
            SalesPayloadAddData.BillToPostalCode = NullToPrazno(dtStavke.Rows(0)("P_ZIP"))
            ' Fixed values are sent for every invoice: shipping method 1, channel type 1, terminal
            ' 1, payment order 100, zero freight, and empty coupon and clerk fields.
            SalesPayloadAddData.ShippingMethodCode = 1
            SalesPayloadAddData.ShipToCity = NullToPrazno(dtStavke.Rows(0)("G_GRADIME"))
            SalesPayloadAddData.ShipToCountry = NullToPrazno(dtStavke.Rows(0)("DrzavaIme"))
            SalesPayloadAddData.ShipToLine = NullToPrazno(dtStavke.Rows(0)("P_ULICA"))
            SalesPayloadAddData.ShipToPostalCode = NullToPrazno(dtStavke.Rows(0)("P_ZIP"))
            SalesPayloadAddData.DiscountAmount = ukupanPopust
            SalesPayloadAddData.FreightAmount = 0
            SalesPayloadAddData.TotalTax = ukupanPDV
            SalesPayloadAddData.MerchantTaxID = GetFirma.PIB
            SalesPayloadAddData.RetailChannelType = 1
            SalesPayloadAddData.TerminalID = 1
            SalesPayloadAddData.CouponNumber = ""
            SalesPayloadAddData.CouponCodeID = ""
            SalesPayloadAddData.SalesClerkID = ""
            SalesPayloadAddData.PaymentOrderID = 100
            SalesAna.additionalData = SalesPayloadAddData


        End If

        'TO MEMORYSTREAM THE JSON REQUEST DATA
        Dim SalesAnaSerializer As New DataContractJsonSerializer(GetType(SalesAnalytics))
        ' The request is serialized and sent whether or not any rows were found.
        Dim SalesAnaStreamr As New IO.MemoryStream()
        SalesAnaSerializer.WriteObject(SalesAnaStreamr, SalesAna)
        SalesAnaStreamr.Position = 0

        'SEND THE REQUEST
        Dim SalesAnaHttpWResponse As Net.HttpWebResponse = Nothing
        Dim SalesAnaHttpWStream As IO.Stream = Nothing
        Dim SalesAnaHttpWebRequest As Net.HttpWebRequest = Nothing

        Dim adresa As String = String.Format("https://{0}", zingSERVER)
        Dim Uspjesno As Boolean = False
        Try


            SalesAnaHttpWebRequest = CType(Net.WebRequest.Create(adresa), Net.HttpWebRequest)

            SalesAnaHttpWebRequest.Method = "POST"
            ' Allows 20 s for this request, against 7 s in the other calls.
            SalesAnaHttpWebRequest.Timeout = 20000
            SalesAnaHttpWebRequest.Headers.Add(Net.HttpRequestHeader.Authorization, zingLoginVecImamToken)
            SalesAnaHttpWebRequest.ContentType = "application/json"

            Uspjesno = KopirajNaServer(SalesAnaStreamr, SalesAnaHttpWebRequest.GetRequestStream())

            Uspjesno = True

        Catch ex As Exception
            Uspjesno = False
            porukaTekst = "Ne mogu se poslati podaci o računu do OPA servisa!" & Environment.NewLine & "Provjerite Internet konekciju"
        End Try

        If SalesAnaStreamr IsNot Nothing Then
            SalesAnaStreamr.Close()
            SalesAnaStreamr.Dispose()
        End If

        Try
            If Uspjesno = True Then


                SalesAnaHttpWResponse = CType(SalesAnaHttpWebRequest.GetResponse, Net.HttpWebResponse)
                System.Threading.Thread.Sleep(100)
                SalesAnaHttpWStream = SalesAnaHttpWResponse.GetResponseStream()

                Dim readerStreama As IO.StreamReader = New IO.StreamReader(SalesAnaHttpWStream)
                Dim OdgovorULancu As String = readerStreama.ReadToEnd
                readerStreama.Close()

                'CONVERT STRING TO STREAM
                Using gprqReadStream1 As New IO.MemoryStream(Encoding.Unicode.GetBytes(OdgovorULancu))
                    'CREATE AN INSTANCE OF OUR JSON SERIALIZER (DATACONTRACTJSONSERIALIZER)
                    Dim gprqser As New DataContractJsonSerializer(GetType(SalesAnalyticsOdgovor))
                    'DESERIALIZE STREAM TO VB OBJECT
                    Dim gprqRead As SalesAnalyticsOdgovor = gprqser.ReadObject(gprqReadStream1)
                    ' Maps the reply status to the returned text. 201 clears it, and 400, 404 and
                    ' 409 set specific messages. Any other status leaves it unchanged, which is an
                    ' empty string at this point.
                    Select Case gprqRead.Status
                        Case 201 'Stavke su uspjesno upisane u OPA bazu
                            porukaTekst = ""
                        Case 400 'Neispravan HTTP zahtjev
                            porukaTekst = "Neispravan JSON za slanje stavki računa!"
                        Case 404 'Neispravan ID
                            porukaTekst = "QRcodeID računa je neispravan!"
                        Case 409 'Stavke su vec sacuvane
                            porukaTekst = "Stavke ovog računa su već ranije poslane!"
                    End Select

                    SalesAnaStreamr.Close()

                End Using

            End If

        Catch ex As Net.WebException
            Uspjesno = False
            ' Receive failures return the raw exception message, without the 500/timeout
            ' substitution the other methods apply.
            porukaTekst = ex.Message

        Catch ex As Exception
            Uspjesno = False
            porukaTekst = ex.Message
        End Try
        Try
            If SalesAnaHttpWStream IsNot Nothing Then
                SalesAnaHttpWStream.Close()
                SalesAnaHttpWStream.Dispose()
            End If
            If SalesAnaHttpWResponse IsNot Nothing Then
                SalesAnaHttpWResponse.Close()
                SalesAnaHttpWResponse.Dispose()
            End If

        Catch ex As Exception

        End Try

        If Uspjesno = True AndAlso Not SalesAnaHttpWebRequest Is Nothing Then
            SalesAnaHttpWebRequest.GetRequestStream.Close()
        End If

        Return porukaTekst
    End Function

    ''' <summary>
    ''' Accepts a server certificate only when there are no SSL policy errors. A name mismatch or an
    ''' untrusted chain returns False, and the HTTPS connection then fails.
    ''' </summary>
    Public Function AcceptAllCertifications(sender As Object, certification As System.Security.Cryptography.X509Certificates.X509Certificate, chain As System.Security.Cryptography.X509Certificates.X509Chain, sslPolicyErrors As System.Net.Security.SslPolicyErrors) As Boolean
        Return sslPolicyErrors = System.Net.Security.SslPolicyErrors.None
    End Function

    ''' <summary>
    ''' Copies the source stream from its current position into the request stream in 4096-byte
    ''' chunks; a 10,000-byte body is written as 4096, 4096 and 1808 bytes. If reading or writing
    ''' throws, it shows a message box and returns False.
    ''' </summary>
    Private Function KopirajNaServer(FromStream As IO.Stream, ToStream As IO.Stream) As Boolean
        Dim uspjesno As Boolean = True
        Try
            ' New Byte(4096) allocates 4097 bytes, because VB takes the upper bound; only 4096 are
            ' used per read.
            Dim ByteStr() As Byte = New Byte(4096) {}
            Dim reados As Integer = FromStream.Read(ByteStr, 0, 4096)
            Do While (reados > 0)
                ToStream.Write(ByteStr, 0, reados)
                reados = FromStream.Read(ByteStr, 0, 4096)
            Loop

        Catch ex As Exception
            uspjesno = False
            MsgBox(ex.Message)
        End Try
        Return uspjesno

    End Function

    ''' <summary>
    ''' Set by Dispose. The class releases nothing itself, so Dispose only records that it was
    ''' called.
    ''' </summary>
    Private disposedValue As Boolean ' Da biste otkrili suvišne pozive


    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        Me.disposedValue = True
    End Sub

    ''' <summary>
    ''' Standard IDisposable entry point. SuppressFinalize only updates bookkeeping here, since the
    ''' class declares no finalizer.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

End Class
