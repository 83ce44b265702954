Imports System.IO
Imports System.Runtime.Serialization.Json

''' <summary>
''' Fiscal devices of the RS API are web services on Server:Port. Requests and answers are the JSON
''' of classSherpaModels (RacunRequest, RacunSaKupcem, StatusResponse, RacunOdgovor,
''' DirektnaStampaPOST), sent with the device's token as a bearer token; the PIN unlocks the device
''' before the first receipt. Errors of the connection propagate to the callers, which catch them.
''' </summary>
Public Class classRSAPI
    Implements IDisposable

    Private Const PUT_STATUS As String = "api/v3/status"
    Private Const PUT_PIN As String = "api/v3/pin"
    Private Const PUT_RACUNI As String = "api/v3/invoices"
    Private Const PUT_STAMPA As String = "api/v3/print"

    Private _Adresa As String
    Private _Token As String
    Private _Pin As String
    Private _PinPoslan As Boolean

    ''' <summary>
    ''' Server and Port as kept in the fiscal settings, Token the device's API key, Pin its PIN.
    ''' </summary>
    Sub New(ByVal Server As String, ByVal Port As String, ByVal Token As String, ByVal Pin As String)
        _Adresa = "http://" & Server & ":" & Port & "/"
        _Token = NullToPrazno(Token)
        _Pin = NullToPrazno(Pin)
    End Sub

    ''' <summary>
    ''' The device's status, or Nothing with strErr set when it cannot be read.
    ''' </summary>
    Friend Function ProvjeraStatusa(ByRef strErr As String) As StatusResponse
        Try
            Return Posalji(Of StatusResponse)("GET", PUT_STATUS, Nothing)
        Catch ex As Exception
            strErr = ex.Message
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Receipt of an invoice, wholesale (VS other than 2, with the buyer's JIB) or retail (VS = 2).
    ''' A non-empty RF makes it a refund of the receipt RF. Duplikat sends it as a copy and Predracun
    ''' as a pro-forma; otherwise VrstaRacuna is the invoice type ("Training"), empty for a normal
    ''' receipt. The device's answer is returned; errors propagate.
    ''' </summary>
    Friend Function PrintRacuna(ByVal FazID As Integer, ByVal BF As String, ByVal RF As String, ByVal Partner As String, ByVal DTStavke As DataTable, ByVal dtNP As DataTable, ByVal VS As Short, ByVal BrojRacuna As String, ByVal Duplikat As Boolean, ByVal Predracun As Boolean, ByRef strErr As String, ByVal VrstaRacuna As String) As RacunOdgovor
        Dim detalji As New DetaljiInvoiceRequesta
        If Duplikat Then
            detalji.invoiceType = "Copy"
        ElseIf Predracun Then
            detalji.invoiceType = "ProForma"
        ElseIf String.IsNullOrEmpty(VrstaRacuna) Then
            detalji.invoiceType = "Normal"
        Else
            detalji.invoiceType = VrstaRacuna
        End If
        If String.IsNullOrEmpty(RF) Then
            detalji.transactionType = "Sale"
        Else
            detalji.transactionType = "Refund"
            detalji.referentDocumentNumber = RF
        End If

        detalji.items = New List(Of InvoiceItems)
        For Each drS As DataRow In DTStavke.Rows
            Dim stavka As New InvoiceItems
            stavka.name = YXFisk(drS("RMS_SIFRA") & " " & NullToPrazno(drS("ART_NAZIV")), 40)
            stavka.labels = New List(Of String) From {NullToPrazno(drS("RMS_TARIFA"))}
            stavka.quantity = Math.Abs(FMDec(CDec(NullToNula(drS("RMS_IZLAZ"))), 3))
            ' Retail derives the unit price from the line total over the quantity; wholesale takes
            ' the price with tax from the discounted line.
            If VS <> 2 Then
                stavka.unitPrice = Math.Abs(FMDec(CDec(NullToNula(drS("RMS_MPC"))), 2))
                stavka.discount = FMDec(CDec(NullToNula(drS("RMS_POPUSTPOS"))), 2)
            Else
                stavka.unitPrice = Math.Abs(FMDec(drS("RMS_IZLAZMPV") / drS("RMS_IZLAZ"), 2))
            End If
            stavka.totalAmount = Math.Abs(FMDec(CDec(NullToNula(drS("RMS_IZLAZMPV"))), 2))
            stavka.discountAmount = FMDec(stavka.unitPrice * stavka.quantity - stavka.totalAmount, 2)
            If stavka.discountAmount < 0 Then stavka.discountAmount = 0
            detalji.items.Add(stavka)
        Next

        Dim ukupno As Decimal = PreracunUplateVirman(DTStavke)
        detalji.payment = New List(Of InvoicePayments)
        If Not String.IsNullOrEmpty(RF) OrElse dtNP Is Nothing OrElse dtNP.Rows.Count = 0 Then
            detalji.payment.Add(New InvoicePayments With {.paymentType = VrstaPlacanja(0), .amount = Math.Abs(ukupno)})
        Else
            For Each drNP As DataRow In dtNP.Rows
                Dim uplata As Decimal = NullToNula(drNP("UPLATA"))
                If drNP("TIP") = 3 AndAlso uplata = 0 Then uplata = ukupno
                detalji.payment.Add(New InvoicePayments With {.paymentType = VrstaPlacanja(drNP("TIP")), .amount = Math.Abs(FMDec(uplata, 2))})
            Next
        End If

        Dim zahtjev As RacunRequest
        If VS <> 2 Then
            Dim kupac As New classPartneri(Partner)
            detalji.buyerId = NullToPrazno(kupac.JIB)
            zahtjev = New RacunSaKupcem With {.buyerId = detalji.buyerId}
            kupac.Dispose()
        Else
            zahtjev = New RacunRequest
        End If
        zahtjev.print = True
        zahtjev.invoiceRequest = detalji

        PosaljiPin()
        Return Posalji(Of RacunOdgovor)("POST", PUT_RACUNI, zahtjev)
    End Function

    ''' <summary>
    ''' Copy of the receipt with the device's number BrojRacuna.
    ''' </summary>
    Friend Sub PrintajDuplikatRacuna(ByVal BrojRacuna As String)
        Duplikat(BrojRacuna, "Sale")
    End Sub

    ''' <summary>
    ''' Copy of the refund receipt with the device's number BrojRacuna.
    ''' </summary>
    Friend Sub PrintajDuplikatReklamiranogRacuna(ByVal BrojRacuna As String)
        Duplikat(BrojRacuna, "Refund")
    End Sub

    ''' <summary>
    ''' Prints the lines as they are, outside any receipt.
    ''' </summary>
    Friend Sub DirektnaStampa(ByVal Linije As List(Of String), ByRef strErr As String)
        Try
            Posalji(Of Object)("POST", PUT_STAMPA, New DirektnaStampaPOST With {.textLines = Linije})
        Catch ex As Exception
            strErr = ex.Message
        End Try
    End Sub

    Private Sub Duplikat(ByVal BrojRacuna As String, ByVal VrstaTransakcije As String)
        Dim zahtjev As New RacunRequest
        zahtjev.print = True
        zahtjev.invoiceRequest = New DetaljiInvoiceRequesta With {
            .invoiceType = "Copy",
            .transactionType = VrstaTransakcije,
            .referentDocumentNumber = BrojRacuna,
            .items = New List(Of InvoiceItems),
            .payment = New List(Of InvoicePayments)}
        PosaljiPin()
        Posalji(Of RacunOdgovor)("POST", PUT_RACUNI, zahtjev)
    End Sub

    ''' <summary>
    ''' Payment types 0 cash, 1 card, 2 cheque, 3 transfer; anything else is sent as "Other".
    ''' </summary>
    Private Function VrstaPlacanja(ByVal Tip As Object) As String
        Select Case CShort(NullToNula(Tip))
            Case 0 : Return "Cash"
            Case 1 : Return "Card"
            Case 2 : Return "Check"
            Case 3 : Return "WireTransfer"
        End Select
        Return "Other"
    End Function

    ''' <summary>
    ''' Unlocks the device with the PIN, once per object; an empty PIN sends nothing.
    ''' </summary>
    Private Sub PosaljiPin()
        If _PinPoslan OrElse _Pin = "" Then Exit Sub
        Dim request As Net.HttpWebRequest = Zahtjev("POST", PUT_PIN)
        request.ContentType = "text/plain"
        Dim tijelo As Byte() = System.Text.Encoding.UTF8.GetBytes(_Pin)
        request.ContentLength = tijelo.Length
        Using rs As Stream = request.GetRequestStream()
            rs.Write(tijelo, 0, tijelo.Length)
        End Using
        request.GetResponse().Close()
        _PinPoslan = True
    End Sub

    ''' <summary>
    ''' Sends Tijelo (Nothing for none) as JSON and reads the answer as T; an empty answer gives
    ''' Nothing. Errors of the connection and HTTP errors propagate.
    ''' </summary>
    Private Function Posalji(Of T)(ByVal Metoda As String, ByVal Put As String, ByVal Tijelo As Object) As T
        Dim request As Net.HttpWebRequest = Zahtjev(Metoda, Put)
        If Tijelo IsNot Nothing Then
            request.ContentType = "application/json"
            Using ms As New MemoryStream
                Dim serializer As New DataContractJsonSerializer(Tijelo.GetType)
                serializer.WriteObject(ms, Tijelo)
                request.ContentLength = ms.Length
                Using rs As Stream = request.GetRequestStream()
                    ms.Position = 0
                    ms.CopyTo(rs)
                End Using
            End Using
        End If
        Using response As Net.WebResponse = request.GetResponse()
            Using rs As Stream = response.GetResponseStream()
                Using ms As New MemoryStream
                    rs.CopyTo(ms)
                    If ms.Length = 0 OrElse GetType(T) Is GetType(Object) Then Return Nothing
                    ms.Position = 0
                    Return CType(New DataContractJsonSerializer(GetType(T)).ReadObject(ms), T)
                End Using
            End Using
        End Using
    End Function

    Private Function Zahtjev(ByVal Metoda As String, ByVal Put As String) As Net.HttpWebRequest
        Dim request As Net.HttpWebRequest = CType(Net.WebRequest.Create(_Adresa & Put), Net.HttpWebRequest)
        request.Method = Metoda
        request.Accept = "application/json"
        If _Token <> "" Then request.Headers.Add("Authorization", "Bearer " & _Token)
        Return request
    End Function

#Region "IDisposable Support"
    Private disposedValue As Boolean ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
