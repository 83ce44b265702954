Imports System.Threading
Imports System.ServiceModel

''' <summary>
''' The main window's online/offline check: every Interval milliseconds CloudCommon.Test is asked
''' for the server's version. An answer sets gOnlineOffLine to 1 and reports status 1 (client
''' online too) or 2 (client kept offline); no answer sets it to 0 and reports status 0. The status,
''' its caption and the version go to MainForm.OnOnLineOffLineTimerCallBack on the form's thread.
''' </summary>
Class classOnlineChack

    Private _clientApp As MainForm
    Private _interval As Integer
    Private _tajmer As Timer
    Private _zaustavljen As Boolean = False
    Private _uToku As Integer = 0

    Sub New(ByVal ClientApp As MainForm, ByVal Interval As Integer)
        _clientApp = ClientApp
        _interval = Interval
    End Sub

    ''' <summary>Checks at once, then every Interval until ZaustaviTajmer.</summary>
    Public Sub CheckOnLineStatus()
        If _zaustavljen Then Exit Sub
        _tajmer = New Timer(AddressOf Provjera, Nothing, 0, _interval)
    End Sub

    ''' <summary>Stops the checks; a check under way reports nothing more.</summary>
    Public Sub ZaustaviTajmer()
        _zaustavljen = True
        If _tajmer IsNot Nothing Then
            _tajmer.Dispose()
            _tajmer = Nothing
        End If
    End Sub

    Private Sub Provjera(ByVal state As Object)
        ' A slow answer does not start a second check beside it.
        If Interlocked.Exchange(_uToku, 1) = 1 Then Exit Sub
        Try
            ' The check belongs to its main window: once that is closed, it stops.
            If _clientApp Is Nothing OrElse _clientApp.IsDisposed Then ZaustaviTajmer()
            If _zaustavljen Then Exit Sub
            Dim verzija As String = String.Empty
            Dim client As New CloudCommon.CloudCommonClient
            client.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
            client.ClientCredentials.UserName.Password = gAutoLoginPassword
            client.Endpoint.Address = New EndpointAddress(Get_BL_Service_URI("CloudCommon"))
            Try
                verzija = client.Test(gFirmaGUID)
                client.Close()
            Catch ex As Exception
                client.Abort()
                verzija = Nothing
            End Try
            If _zaustavljen OrElse _clientApp.IsDisposed Then Exit Sub

            Dim status As Int16
            Dim poruka As String
            If verzija Is Nothing Then
                gOnlineOffLine = OnlineOffLine.OffLine
                status = 0
                poruka = "Server Offline | Client Offline"
            ElseIf gOnlineOfflineClient = 1 Then
                gOnlineOffLine = OnlineOffLine.OnLine
                status = 1
                poruka = "Server Online | Client Online"
            Else
                gOnlineOffLine = OnlineOffLine.OnLine
                status = 2
                poruka = "Server Online | Client Offline"
            End If
            Javi(poruka, status, NullToPrazno(verzija))
        Finally
            Interlocked.Exchange(_uToku, 0)
        End Try
    End Sub

    Private Sub Javi(ByVal Poruka As String, ByVal Status As Int16, ByVal Verzija As String)
        If _clientApp Is Nothing OrElse _clientApp.IsDisposed OrElse Not _clientApp.IsHandleCreated Then Exit Sub
        _clientApp.Invoke(New MethodInvoker(Sub() _clientApp.OnOnLineOffLineTimerCallBack(Poruka, 0, Status, Verzija)))
    End Sub

End Class
