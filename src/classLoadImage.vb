' Downloads an article's image from the CloudDocumentManager service on a background thread and
' hands the result to the form that created this object. Each constructor stores the form and a
' delegate to that form's RefreshSlikaThreadEnd. RefreshSlika then uses Invoke to run that
' delegate on the form's thread. The form receives a message, the article code, and either an open
' MemoryStream or Nothing.
Imports System.Threading
Imports System.Data.SqlClient

Class classLoadImage


    Private _clientApp As Form

    Private _callClientRefresh As CallClientRefresh

    Private _Sifra As String = ""

    Public Sub New(ByVal clientApp As ArtikliForm, Sifra As String)
        _clientApp = clientApp
        _callClientRefresh = New CallClientRefresh(AddressOf clientApp.RefreshSlikaThreadEnd)
        _Sifra = Sifra
    End Sub

    Public Sub New(ByVal clientApp As FUCjenovnikForm, Sifra As String)
        _clientApp = clientApp
        _callClientRefresh = New CallClientRefresh(AddressOf clientApp.RefreshSlikaThreadEnd)
        _Sifra = Sifra
    End Sub

    ''' <summary>
    ''' Names an unnamed thread SlikaRefesh and later delivers the image only when the thread bears
    ''' that name, so a thread that already had another name never passes a downloaded image to the
    ''' form.
    ''' </summary>
    Public Sub RefreshSlika()

        If Thread.CurrentThread.Name = Nothing Then
            Thread.CurrentThread.Name = "SlikaRefesh"
        End If

        Dim retError As String = String.Empty


        Dim myService As New CloudDocumentManager.CloudDocumentManagerClient

        myService.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        myService.ClientCredentials.UserName.Password = gAutoLoginPassword
        myService.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))

        Dim result As Byte() = Nothing
        Try
            ' The path joins the folder, code and firm extension; for example, code 100 with
            ' extension .jpg requests Artikli\100.jpg. The service fills retError.
            result = myService.DownloadDocument(gFirmaGUID, "Artikli\" & _Sifra & GetFirma().ImageExtenzija, retError)
            myService.Close()
        Catch ex As Exception
            myService.Abort()
            ' The form shows the error and ends its loading state; a closed form takes nothing.
            Try
                _clientApp.Invoke(_callClientRefresh, ex.Message, _Sifra, Nothing)
            Catch exForma As InvalidOperationException
            End Try
            Return
        End Try

        ' Image bytes with no error give the form a stream. An error text gives the form the
        ' message and no stream. No bytes give the form an empty message and no stream.
        If result IsNot Nothing Then
            Dim ms As New System.IO.MemoryStream(result)
            If retError = "" Then
                'Refresh slike
                Try
                    If Thread.CurrentThread.Name = "SlikaRefesh" Then
                        ' The stream is passed open, and the form's handler receives it.
                        ' An exception of the form's handler is reported here; the abort of this
                        ' thread that the handler makes is not.
                        _clientApp.Invoke(_callClientRefresh, retError, _Sifra, ms)
                    End If

                Catch ex As Exception When Not TypeOf ex Is ThreadAbortException
                    GlobalServiceMessage("classLoadImage-RefreshSlika", ex.ToString)
                End Try
                Thread.Sleep(1)

            Else
                MsgBox("REFRESH SLIKA:" & retError)
                _clientApp.Invoke(_callClientRefresh, retError, _Sifra, Nothing)
            End If
        Else
            _clientApp.Invoke(_callClientRefresh, String.Empty, _Sifra, Nothing)
        End If


    End Sub

    ''' <summary>
    ''' Both forms' RefreshSlikaThreadEnd must match this signature; ms is Nothing on every path
    ''' that carries no image.
    ''' </summary>
    Private Delegate Sub CallClientRefresh(Message As String, retSifra As String, ms As System.IO.MemoryStream)


End Class
