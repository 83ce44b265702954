' Talks to the TabCO partner REST service for one of two forms. The constructor binds callbacks on
' the form chosen by its name. Each call builds its URL from the shared server address, the
' api/v1/ prefix and a route constant. LoginF posts the partner login and stores the returned
' bearer token in tabCOImamToken, which the other calls send in their Authorization header; most
' of them log in first when that token is empty. Each call sends its JSON body through
' KopirajNaServer, then reads and parses the reply, and does all of this synchronously on the
' caller's thread. Results and error texts reach the form through its Invoke, not through return
' values.
Imports System.IO
Imports System.Net
Imports System.Runtime.Serialization.Json

Public Class classTabCO
    Implements IDisposable

    ''' <summary>
    ''' Only the two-argument constructor sets this. Every Friend method except LoginF raises its
    ''' callbacks through this form's Invoke.
    ''' </summary>
    Private clientForm As DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' Receives ConfirmPurchase replies. It is bound only when the form name is posform.
    ''' </summary>
    Private _callClient As ResponseDelegat
    Private Delegate Sub ResponseDelegat(ByVal odgovor As RespDiscount_PurchaseTabCo)
    ''' <summary>
    ''' Receives a short user-facing text and, as detail, the raw exception message. It is bound for
    ''' both known form names.
    ''' </summary>
    Private _callErrorClient As ErroriDelegat
    Private Delegate Sub ErroriDelegat(ByVal greska As String, ByVal dodatnoObjasnjenje As String)
    ''' <summary>
    ''' Receives the balance-shaped replies of Balance, UseDiscount and VoidPurchase. It is bound
    ''' only for potrosackakarticapregled.
    ''' </summary>
    Private _callBalanceClient As ResponseBalanceDelegat
    Private Delegate Sub ResponseBalanceDelegat(ByVal odgovor As RespGetBalanceTabCo)
    ''' <summary>
    ''' Receives CouponInfo replies. It is bound only for posform.
    ''' </summary>
    Private _callCouponClient As ResponseCouponDelegat
    Private Delegate Sub ResponseCouponDelegat(ByVal odgovor As RespGetCouponTabCo)
    ''' <summary>
    ''' Each route is joined after tabCOServer and ApiVer. For routes ending in a slash, the calling
    ''' method appends path values such as the QR code, receipt number or coupon number.
    ''' </summary>
    Private Const AuthURL As String = "auth-service/partner-login"
    Private Const ApiVer As String = "api/v1/"
    Private Const RequestDiscountURL As String = "partner-service/request-discount/"
    Private Const ConfirmPurchaseURL As String = "partner-service/confirm-purchase/"
    Private Const BalanceURL As String = "partner-service/balance/"
    Private Const VoidPurchaseURL As String = "partner-service/void-purchase/"
    Private Const UseDiscountURL As String = "partner-service/use-discount/"
    Private Const KuponInfoURL As String = "partner-service/coupon-info/"

    ''' <summary>
    ''' Sets process-wide ServicePointManager options, so they affect every HttpWebRequest in the
    ''' application, not only this instance. No form or callbacks are bound here, so LoginF is the
    ''' one Friend method that needs none of them.
    ''' </summary>
    Public Sub New()
        Net.ServicePointManager.ServerCertificateValidationCallback = AddressOf AcceptAllCertifications
        ' Assigning replaces the whole protocol set, so only TLS 1.2 is offered from then on.
        Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
    End Sub

    ''' <summary>
    ''' The form name is compared in lower case, so POSForm also matches posform. Any other name
    ''' binds no callbacks and leaves clientForm unset.
    ''' </summary>
    Sub New(ByVal KlijentForm As DevExpress.XtraEditors.XtraForm, ByVal ImeForme As String)
        Dim tmp As String
        tmp = ImeForme.ToLower
        If tmp = "posform" Then
            ' CType throws if the instance is not really of the named form type, so the name and
            ' the instance must agree.
            clientForm = CType(KlijentForm, POSForm)
            _callClient = New ResponseDelegat(AddressOf CType(clientForm, POSForm).SlusanjeTabCO_Odgovora)
            _callErrorClient = New ErroriDelegat(AddressOf CType(clientForm, POSForm).SlusanjeTabCO_ErroriRazni)
            _callCouponClient = New ResponseCouponDelegat(AddressOf CType(clientForm, POSForm).SlusanjeTabCo_KuponiOdgovori)
        ElseIf tmp = "potrosackakarticapregled" Then
            clientForm = CType(KlijentForm, PotrosackaKarticaPregled)
            _callBalanceClient = New ResponseBalanceDelegat(AddressOf CType(clientForm, PotrosackaKarticaPregled).SlusanjeTabCO_Odgovora)
            _callErrorClient = New ErroriDelegat(AddressOf CType(clientForm, PotrosackaKarticaPregled).SlusanjeTabCO_ErroriRazni)
        End If

        ' Applies the same global settings as the parameterless constructor, whichever form name
        ' was given.
        Net.ServicePointManager.ServerCertificateValidationCallback = AddressOf AcceptAllCertifications
        Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
    End Sub

    ''' <summary>
    ''' Returns an empty string on success and a user-facing message otherwise. Storing the token in
    ''' tabCOImamToken is a side effect. Callers in this class ignore the returned text and go on
    ''' with whatever token is then held.
    ''' </summary>
    Friend Function LoginF() As String
        Dim kompletanOdgovor As LoginTabCoOdgovor
        ' The body is built before the request so that it can be closed below whether or not
        ' sending succeeded.
        Dim tijeloZahtjeva As Stream = GenerisiLogin()

        Dim myHttpWebResponse As System.Net.HttpWebResponse = Nothing
        Dim myResponseStream As Stream = Nothing
        Dim request As Net.HttpWebRequest = Nothing
        Dim adresa As String = tabCOServer + ApiVer + AuthURL
        Dim poruka As String = ""
        ' Gates every later step: the reply is read and the request stream closed only when
        ' sending succeeded.
        Dim uspjehPrijava = False

        Try
            request = WebRequest.Create(adresa)
            request.Method = "POST"
            request.Timeout = 7000
            request.ContentType = "application/json"
            uspjehPrijava = KopirajNaServer(tijeloZahtjeva, request.GetRequestStream())
            If Not uspjehPrijava Then poruka = "Ne može se izvršiti prijava na TabCO Server!"

        Catch ex As Exception
            uspjehPrijava = False
            poruka = ex.Message
            ' Messages mentioning status 500 or a timeout are replaced by one fixed login message.
            ' Any other exception text is returned as it is.
            If poruka.Contains("500") OrElse poruka.Contains("timed out") Then
                poruka = "Ne može se izvršiti prijava na TabCO Server!"
            End If
        End Try

        If tijeloZahtjeva IsNot Nothing Then
            tijeloZahtjeva.Close()
            tijeloZahtjeva.Dispose()
        End If

        Dim response As String
        Try
            If uspjehPrijava Then
                ' For non-success HTTP statuses GetResponse throws a WebException, which the first
                ' Catch below handles.
                myHttpWebResponse = CType(request.GetResponse(), System.Net.HttpWebResponse)
                Threading.Thread.Sleep(100)
                myResponseStream = myHttpWebResponse.GetResponseStream()
                Dim myStreamReader As New StreamReader(myResponseStream)
                response = myStreamReader.ReadToEnd()
                myStreamReader.Close()
                ' The reply text is re-encoded as UTF-16 bytes for the serializer to read.
                Using ms As New MemoryStream(System.Text.Encoding.Unicode.GetBytes(response))
                    kompletanOdgovor = DirectCast(New DataContractJsonSerializer(GetType(LoginTabCoOdgovor)).ReadObject(ms), LoginTabCoOdgovor)
                    ' Only a reply with success True replaces the token. Otherwise the held token
                    ' stays as it was and poruka stays empty.
                    If kompletanOdgovor.success Then
                        tabCOImamToken = kompletanOdgovor.payload.token
                    End If
                    ms.Close()
                End Using
            End If

        Catch we As WebException
            uspjehPrijava = False
            poruka = we.Message
            If poruka.Contains("500") OrElse poruka.Contains("timed out") Then
                poruka = "TabCO Server ne može izvršiti verifikaciju. Provjerite svoju Internet konekciju!"
            End If

        Catch ex As Exception
            uspjehPrijava = False
            poruka = ex.Message
        End Try

        ' Cleanup errors are swallowed so they cannot change the result already decided above.
        Try
            If myResponseStream IsNot Nothing Then
                myResponseStream.Close()
                myResponseStream.Dispose()
            End If

            If myHttpWebResponse IsNot Nothing Then
                myHttpWebResponse.Close()
                myHttpWebResponse.Dispose()
            End If

        Catch ex As Exception

        End Try

        If uspjehPrijava = True Then
            If request IsNot Nothing Then
                ' After the reply Mono refuses the request stream (.NET too for a DELETE); that must
                ' not fail a call that has already been answered.
                Try
                    request.GetRequestStream().Close()
                Catch ex As Exception

                End Try
            End If

        End If

        Return poruka
    End Function

    ''' <summary>
    ''' Serialises the partner login to JSON in a MemoryStream rewound to position 0, ready for
    ''' KopirajNaServer to read from the start. LoginF owns the stream and closes it.
    ''' </summary>
    Private Function GenerisiLogin() As Stream
        ' Creating the object that needs to be serialised to json.
        Dim logTCO As New LoginTabCO With {.username = "partner_user", .password = "YOUR_PASSWORD_HERE", .partnerId = "YOUR_PARTNER_ID_HERE"}

        ' Instantiate a memory stream and a JSON data contract serialiser object.
        Dim serialiser As New DataContractJsonSerializer(GetType(LoginTabCO))
        Dim ms As New MemoryStream()

        ' Serialise the object into the memory stream and reset the stream to the start position.
        serialiser.WriteObject(ms, logTCO)
        ' Without the rewind, the copy would start at the end of the stream and send an empty
        ' body.
        ms.Position = 0

        Return ms
    End Function

    ''' <summary>
    ''' Posts the list of sold items for a scanned user QR code and receipt number. The parsed reply
    ''' goes to the form's purchase callback and any failure goes to the error callback. Nothing is
    ''' returned.
    ''' </summary>
    Friend Sub ConfirmPurchase(skeniraniUserQR As String, listA As List(Of ReqDiscount_PurchaseTabCo), brojBFa As String)
        If tabCOImamToken.Equals("") Then LoginF()
        ' A slash would split the receipt number into an extra URL path segment. So 12/3 is sent
        ' as 12-3, giving .../confirm-purchase/<QR>/12-3.
        brojBFa = brojBFa.Replace("/", "-")

        ' Instantiate a memory stream and a JSON data contract serialiser object.
        Dim serialiser As New DataContractJsonSerializer(GetType(List(Of ReqDiscount_PurchaseTabCo)))
        Dim ms As New MemoryStream()

        ' Serialise the object into the memory stream and reset the stream to the start position.
        serialiser.WriteObject(ms, listA)
        ms.Position = 0

        Dim myHttpWebResponse As System.Net.HttpWebResponse = Nothing
        Dim myResponseStream As Stream = Nothing
        Dim request As Net.HttpWebRequest = Nothing
        Dim adresa As String = tabCOServer + ApiVer + ConfirmPurchaseURL + skeniraniUserQR + "/" + brojBFa
        Dim uspjehPrijava = False

        Try
            request = WebRequest.Create(adresa)
            request.Method = "POST"
            request.Timeout = 7000
            ' The bearer token is whatever is held after the optional login above.
            request.Headers.Add(System.Net.HttpRequestHeader.Authorization, "Bearer " & tabCOImamToken)
            request.ContentType = "application/json"
            uspjehPrijava = KopirajNaServer(ms, request.GetRequestStream())

        Catch ex As Exception
            uspjehPrijava = False
            ' Invoke runs the form's handler on the form's own thread and waits until it returns.
            Me.clientForm.Invoke(Me._callErrorClient, "Ne može se izvršiti prijava na server. Provjerite Internet konekciju.", ex.Message)

        End Try

        If ms IsNot Nothing Then
            ms.Close()
            ms.Dispose()
        End If

        Dim odgovor As RespDiscount_PurchaseTabCo
        Dim response As String
        Try
            If uspjehPrijava Then
                myHttpWebResponse = CType(request.GetResponse(), System.Net.HttpWebResponse)
                Threading.Thread.Sleep(100)
                myResponseStream = myHttpWebResponse.GetResponseStream()
                Dim myStreamReader As New StreamReader(myResponseStream)
                response = myStreamReader.ReadToEnd()
                myStreamReader.Close()

                Using ms2 As New MemoryStream(System.Text.Encoding.Unicode.GetBytes(response))
                    odgovor = DirectCast(New DataContractJsonSerializer(GetType(RespDiscount_PurchaseTabCo)).ReadObject(ms2), RespDiscount_PurchaseTabCo)
                    ' The reply is handed over as parsed, whether or not it reports success. This
                    ' method does not inspect it.
                    Me.clientForm.Invoke(Me._callClient, odgovor)
                    Threading.Thread.Sleep(1)
                    ms2.Close()
                End Using
            End If

        Catch we As WebException
            uspjehPrijava = False

            ' Uses the same text test as LoginF. A 500 or a timeout gets a fixed verification
            ' message, and other web errors get a generic heading; each carries the raw message as
            ' detail.
            If we.Message.Contains("500") OrElse we.Message.Contains("timed out") Then
                Me.clientForm.Invoke(Me._callErrorClient, "Ne može se izvršiti verifikacija!", we.Message)
            Else
                Me.clientForm.Invoke(Me._callErrorClient, "Greška", we.Message)
            End If

        Catch ex As Exception
            uspjehPrijava = False
            ' Other errors, such as a JSON parse failure, pass their message as the main text with
            ' an empty detail.
            Me.clientForm.Invoke(Me._callErrorClient, ex.Message, "")

        End Try

        Try
            If myResponseStream IsNot Nothing Then
                myResponseStream.Close()
                myResponseStream.Dispose()
            End If

            If myHttpWebResponse IsNot Nothing Then
                myHttpWebResponse.Close()
                myHttpWebResponse.Dispose()
            End If

        Catch ex As Exception

        End Try

        If uspjehPrijava = True Then
            If request IsNot Nothing Then
                ' After the reply Mono refuses the request stream (.NET too for a DELETE); that must
                ' not fail a call that has already been answered.
                Try
                    request.GetRequestStream().Close()
                Catch ex As Exception

                End Try
            End If

        End If

    End Sub

    ''' <summary>
    ''' Posts an amount to spend from the user's discount. The reply is parsed with the balance type
    ''' and delivered to the balance callback, so the form gets the same shape as from Balance.
    ''' </summary>
    Friend Sub UseDiscount(skeniraniUserQR As String, iznos As Decimal)
        If tabCOImamToken.Equals("") Then LoginF()

        ' Create an instance of the object that we want to serialise.
        Dim useD As New ReqUseDiscountTabCO With {.amount = iznos}

        ' Instantiate a memory stream and a JSON data contract serialiser object.
        Dim serialiser As New DataContractJsonSerializer(GetType(ReqUseDiscountTabCO))
        Dim ms As New MemoryStream()

        ' Serialise the object into the memory stream and reset the stream to the start position.
        serialiser.WriteObject(ms, useD)
        ms.Position = 0

        Dim myHttpWebResponse As System.Net.HttpWebResponse = Nothing
        Dim myResponseStream As Stream = Nothing
        Dim request As Net.HttpWebRequest = Nothing
        ' Unlike ConfirmPurchase, the amount travels in the body and only the QR code is in the
        ' path.
        Dim adresa As String = tabCOServer + ApiVer + UseDiscountURL + skeniraniUserQR
        Dim uspjehPrijava = False

        Try
            request = WebRequest.Create(adresa)
            request.Method = "POST"
            request.Timeout = 7000
            request.Headers.Add(System.Net.HttpRequestHeader.Authorization, "Bearer " & tabCOImamToken)
            request.ContentType = "application/json"
            uspjehPrijava = KopirajNaServer(ms, request.GetRequestStream())

        Catch ex As Exception
            uspjehPrijava = False
            Me.clientForm.Invoke(Me._callErrorClient, "Ne može se izvršiti prijava na server. Provjerite Internet konekciju.", ex.Message)

        End Try

        If ms IsNot Nothing Then
            ms.Close()
            ms.Dispose()
        End If

        Dim odgovor As RespGetBalanceTabCo
        Dim response As String
        Try
            If uspjehPrijava Then
                myHttpWebResponse = CType(request.GetResponse(), System.Net.HttpWebResponse)
                Threading.Thread.Sleep(100)
                myResponseStream = myHttpWebResponse.GetResponseStream()
                Dim myStreamReader As New StreamReader(myResponseStream)
                response = myStreamReader.ReadToEnd()
                myStreamReader.Close()

                Using ms2 As New MemoryStream(System.Text.Encoding.Unicode.GetBytes(response))
                    odgovor = DirectCast(New DataContractJsonSerializer(GetType(RespGetBalanceTabCo)).ReadObject(ms2), RespGetBalanceTabCo)
                    Me.clientForm.Invoke(Me._callBalanceClient, odgovor)
                    Threading.Thread.Sleep(1)
                    ms2.Close()
                End Using
            End If

        Catch we As WebException
            uspjehPrijava = False
            If we.Message.Contains("500") OrElse we.Message.Contains("timed out") Then
                Me.clientForm.Invoke(Me._callErrorClient, "Ne može se izvršiti verifikacija!", we.Message)
            Else
                Me.clientForm.Invoke(Me._callErrorClient, "Greška", we.Message)
            End If

        Catch ex As Exception
            uspjehPrijava = False
            Me.clientForm.Invoke(Me._callErrorClient, ex.Message, "")

        End Try

        Try
            If myResponseStream IsNot Nothing Then
                myResponseStream.Close()
                myResponseStream.Dispose()
            End If

            If myHttpWebResponse IsNot Nothing Then
                myHttpWebResponse.Close()
                myHttpWebResponse.Dispose()
            End If

        Catch ex As Exception

        End Try

        If uspjehPrijava = True Then
            If request IsNot Nothing Then
                ' After the reply Mono refuses the request stream (.NET too for a DELETE); that must
                ' not fail a call that has already been answered.
                Try
                    request.GetRequestStream().Close()
                Catch ex As Exception

                End Try
            End If

        End If

    End Sub

    ''' <summary>
    ''' Cancels a recorded purchase with an HTTP DELETE to
    ''' .../void-purchase/&lt;QR&gt;/&lt;receipt&gt;, sending no body. It does not log in first, so
    ''' it uses the token already held.
    ''' </summary>
    Friend Sub VoidPurchase(skeniraniUserQR As String, brojRacuna As String)
        ' Uses the same slash-to-dash rule as ConfirmPurchase, so the receipt number matches the
        ' one that purchase sent.
        brojRacuna = brojRacuna.Replace("/", "-")
        Dim myHttpWebResponse As System.Net.HttpWebResponse = Nothing
        Dim myResponseStream As Stream = Nothing
        Dim request As Net.HttpWebRequest = Nothing
        Dim adresa As String = tabCOServer + ApiVer + VoidPurchaseURL + skeniraniUserQR + "/" + brojRacuna
        Dim uspjehPrijava = False

        Try
            request = HttpWebRequest.Create(adresa)
            request.Method = "DELETE"
            ' Uses a 4-second timeout, against the 7 seconds of the posting calls.
            request.Timeout = 4000
            request.Headers.Add(HttpRequestHeader.Authorization, "Bearer " & tabCOImamToken)
            request.ContentType = "application/json"
            ' No body is written, so success here only means the request object was built. The
            ' connection is made by GetResponse.
            uspjehPrijava = True

        Catch ex As Exception
            uspjehPrijava = False
            Me.clientForm.Invoke(Me._callErrorClient, "Ne može se izvršiti prijava na server. Provjerite Internet konekciju.", ex.Message)

        End Try

        Dim odgovor As RespGetBalanceTabCo
        Dim response As String
        Try
            If uspjehPrijava Then
                myHttpWebResponse = CType(request.GetResponse(), System.Net.HttpWebResponse)
                Threading.Thread.Sleep(100)
                myResponseStream = myHttpWebResponse.GetResponseStream()
                Dim myStreamReader As New StreamReader(myResponseStream)
                response = myStreamReader.ReadToEnd()
                myStreamReader.Close()
                Using ms2 As New MemoryStream(System.Text.Encoding.Unicode.GetBytes(response))
                    odgovor = DirectCast(New DataContractJsonSerializer(GetType(RespGetBalanceTabCo)).ReadObject(ms2), RespGetBalanceTabCo)
                    ' The reply is parsed with the balance type and goes to the balance callback.
                    Me.clientForm.Invoke(Me._callBalanceClient, odgovor)
                    Threading.Thread.Sleep(1)
                    ms2.Close()
                End Using
            End If

        Catch we As WebException
            uspjehPrijava = False
            If we.Message.Contains("500") OrElse we.Message.Contains("timed out") Then
                Me.clientForm.Invoke(Me._callErrorClient, "Ne može se izvršiti verifikacija!", we.Message)
            Else
                Me.clientForm.Invoke(Me._callErrorClient, "Greška", we.Message)
            End If

        Catch ex As Exception
            uspjehPrijava = False
            Me.clientForm.Invoke(Me._callErrorClient, ex.Message, "")

        End Try

        Try
            If myResponseStream IsNot Nothing Then
                myResponseStream.Close()
                myResponseStream.Dispose()
            End If

            If myHttpWebResponse IsNot Nothing Then
                myHttpWebResponse.Close()
                myHttpWebResponse.Dispose()
            End If

        Catch ex As Exception

        End Try

        If uspjehPrijava = True Then
            If request IsNot Nothing Then
                ' After the reply Mono refuses the request stream (.NET too for a DELETE); that must
                ' not fail a call that has already been answered.
                Try
                    request.GetRequestStream().Close()
                Catch ex As Exception

                End Try
            End If

        End If

    End Sub

    ''' <summary>
    ''' Fetches the user's balance with a GET and hands the parsed reply to the balance callback.
    ''' There is no request body, so there is no copy step and no request stream is closed
    ''' afterwards.
    ''' </summary>
    Friend Sub Balance(skeniraniUserQR As String)
        If tabCOImamToken.Equals("") Then LoginF()

        Dim myHttpWebResponse As System.Net.HttpWebResponse = Nothing
        Dim myResponseStream As Stream = Nothing
        Dim request As Net.HttpWebRequest = Nothing
        Dim adresa As String = tabCOServer + ApiVer + BalanceURL + skeniraniUserQR
        Dim uspjehPrijava = False

        Try
            request = WebRequest.Create(adresa)
            request.Method = "GET"
            ' The GET calls use the shortest timeout, 3 seconds.
            request.Timeout = 3000
            request.Headers.Add(System.Net.HttpRequestHeader.Authorization, "Bearer " & tabCOImamToken)
            request.ContentType = "application/json"
            uspjehPrijava = True

        Catch ex As Exception
            uspjehPrijava = False
            Me.clientForm.Invoke(Me._callErrorClient, "Ne može se izvršiti prijava na server. Provjerite Internet konekciju.", ex.Message)

        End Try

        Dim odgovor As RespGetBalanceTabCo
        Dim response As String
        Try
            If uspjehPrijava Then
                myHttpWebResponse = CType(request.GetResponse(), System.Net.HttpWebResponse)
                Threading.Thread.Sleep(100)
                myResponseStream = myHttpWebResponse.GetResponseStream()
                Dim myStreamReader As New StreamReader(myResponseStream)
                response = myStreamReader.ReadToEnd()
                myStreamReader.Close()

                Using ms2 As New MemoryStream(System.Text.Encoding.Unicode.GetBytes(response))
                    odgovor = DirectCast(New DataContractJsonSerializer(GetType(RespGetBalanceTabCo)).ReadObject(ms2), RespGetBalanceTabCo)
                    Me.clientForm.Invoke(Me._callBalanceClient, odgovor)
                    Threading.Thread.Sleep(1)
                    ms2.Close()
                End Using
            End If

        Catch we As WebException
            uspjehPrijava = False
            If we.Message.Contains("500") OrElse we.Message.Contains("timed out") Then
                Me.clientForm.Invoke(Me._callErrorClient, "Ne može se izvršiti verifikacija!", we.Message)
            Else
                Me.clientForm.Invoke(Me._callErrorClient, "Greška", we.Message)
            End If

        Catch ex As Exception
            uspjehPrijava = False
            Me.clientForm.Invoke(Me._callErrorClient, ex.Message, "")

        End Try

        Try
            If myResponseStream IsNot Nothing Then
                myResponseStream.Close()
                myResponseStream.Dispose()
            End If

            If myHttpWebResponse IsNot Nothing Then
                myHttpWebResponse.Close()
                myHttpWebResponse.Dispose()
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Looks up one coupon for a user with a GET to .../coupon-info/&lt;QR&gt;/&lt;coupon
    ''' number&gt;. The coupon number is inserted as given, without the slash replacement used for
    ''' receipt numbers. The reply goes to the coupon callback.
    ''' </summary>
    Friend Sub CouponInfo(ByVal skeniraniUserQR As String, ByVal brojKupona As String)
        If tabCOImamToken.Equals("") Then LoginF()

        Dim myHttpWebResponse As System.Net.HttpWebResponse = Nothing
        Dim myResponseStream As Stream = Nothing
        Dim request As Net.HttpWebRequest = Nothing
        Dim adresa As String = tabCOServer + ApiVer + KuponInfoURL + skeniraniUserQR + "/" + brojKupona
        Dim uspjehPrijava = False

        Try
            request = WebRequest.Create(adresa)
            request.Method = "GET"
            request.Timeout = 3000
            request.Headers.Add(HttpRequestHeader.Authorization, "Bearer " & tabCOImamToken)
            request.ContentType = "application/json"
            uspjehPrijava = True

        Catch ex As Exception
            uspjehPrijava = False
            Me.clientForm.Invoke(Me._callErrorClient, "Ne može se izvršiti prijava na server. Provjerite Internet konekciju.", ex.Message)

        End Try

        Dim odgovor As RespGetCouponTabCo
        Dim response As String
        Try
            If uspjehPrijava Then
                myHttpWebResponse = CType(request.GetResponse(), System.Net.HttpWebResponse)
                Threading.Thread.Sleep(100)
                myResponseStream = myHttpWebResponse.GetResponseStream()
                Dim myStreamReader As New StreamReader(myResponseStream)
                response = myStreamReader.ReadToEnd()
                myStreamReader.Close()
                Using ms2 As New MemoryStream(System.Text.Encoding.Unicode.GetBytes(response))
                    odgovor = DirectCast(New DataContractJsonSerializer(GetType(RespGetCouponTabCo)).ReadObject(ms2), RespGetCouponTabCo)
                    Me.clientForm.Invoke(Me._callCouponClient, odgovor)
                    Threading.Thread.Sleep(1)
                    ms2.Close()
                End Using
            End If

        Catch we As WebException
            uspjehPrijava = False
            If we.Message.Contains("500") OrElse we.Message.Contains("timed out") Then
                Me.clientForm.Invoke(Me._callErrorClient, "Ne može se izvršiti verifikacija!", we.Message)
            Else
                Me.clientForm.Invoke(Me._callErrorClient, "Greška", we.Message)
            End If

        Catch ex As Exception
            uspjehPrijava = False
            Me.clientForm.Invoke(Me._callErrorClient, ex.Message, "")

        End Try

        Try
            If myResponseStream IsNot Nothing Then
                myResponseStream.Close()
                myResponseStream.Dispose()
            End If

            If myHttpWebResponse IsNot Nothing Then
                myHttpWebResponse.Close()
                myHttpWebResponse.Dispose()
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Copies FromStream to ToStream in chunks until Read returns 0; for example, a 10,000-byte
    ''' body goes as 4096, 4096 and 1808 bytes. It neither rewinds nor closes either stream; the
    ''' callers handle that. Any exception shows a message box on the calling thread and yields
    ''' False instead of propagating.
    ''' </summary>
    Private Function KopirajNaServer(ByVal FromStream As Stream, ByVal ToStream As Stream) As Boolean
        Dim bekapUspjesan As Boolean = True
        Try
            Dim bytesRead As Integer
            ' A VB array bound of 4096 gives 4097 bytes, but each read uses only the first 4096.
            Dim buffer(4096) As Byte
            bytesRead = FromStream.Read(buffer, 0, 4096)

            While bytesRead > 0
                ToStream.Write(buffer, 0, bytesRead)
                bytesRead = FromStream.Read(buffer, 0, 4096)
            End While

        Catch ex As Exception
            bekapUspjesan = False
            MsgBox(ex.Message)
        End Try

        Return bekapUspjesan
    End Function

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        ' Only the flag is set; nothing else is released here.
        If Not Me.disposedValue Then
        End If
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
    Private disposedValue As Boolean

    ''' <summary>
    ''' Installed as the process-wide certificate callback by both constructors. It returns True
    ''' only when the platform reports no policy errors.
    ''' </summary>
    Function AcceptAllCertifications(ByVal sender As Object, ByVal certification As System.Security.Cryptography.X509Certificates.X509Certificate, ByVal chain As System.Security.Cryptography.X509Certificates.X509Chain, ByVal sslPolicyErrors As System.Net.Security.SslPolicyErrors) As Boolean
        Return sslPolicyErrors = System.Net.Security.SslPolicyErrors.None
    End Function

End Class
