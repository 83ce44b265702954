''' <summary>
''' Manages a company's header and footer images on the cloud document service and wraps a few
''' company data holders. classMojaFirmaImages downloads one image for a form on a worker thread and
''' hands the bytes back through Control.Invoke, while its shared members upload or delete an image
''' asynchronously and report the outcome from a callback. Each call builds its own service client
''' with the global auto-login credentials and the configured endpoint, then closes it on success or
''' aborts it on failure. classFirmaSettings and FirmaGodine are plain property bags, and
''' colFirmaGodine keeps FirmaGodine items in a string-keyed VB Collection.
''' </summary>
Public Class classMojaFirmaImages
    Dim _clientApp As Form
    ''' <summary>
    ''' Bound to the form's RefreshSlikaThreadEnd and always run through _clientApp.Invoke, so the
    ''' form receives the result on its own UI thread.
    ''' </summary>
    Dim _callClientRefresh As CallClientRefresh
    ''' <summary>
    ''' Picks the Header or Footer file name for this instance and is passed back to the form, so
    ''' one form can tell which image a callback is for.
    ''' </summary>
    Private _JeLiHeader As Boolean = True
    Private Delegate Sub CallClientRefresh(ByVal Message As String, ByVal JeLiHeader As Boolean, ByVal ms As IO.MemoryStream)

    Public Sub New(ByVal clientApp As MojaFirmaForm, ByVal isHeader As Boolean)
        _clientApp = clientApp
        _callClientRefresh = New CallClientRefresh(AddressOf clientApp.RefreshSlikaThreadEnd)
        _JeLiHeader = isHeader
    End Sub

    Public Sub RefreshSlika()
        ' An unnamed thread is labelled HeaderRefresh so the Invoke below, which only fires for
        ' HeaderRefresh or FooterRefresh threads, still delivers the image.
        If System.Threading.Thread.CurrentThread.Name = Nothing Then System.Threading.Thread.CurrentThread.Name = "HeaderRefresh"
        Dim result As String = String.Empty
        Dim _CloudDocumentManager As New CloudDocumentManager.CloudDocumentManagerClient
        _CloudDocumentManager.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        _CloudDocumentManager.ClientCredentials.UserName.Password = gAutoLoginPassword
        _CloudDocumentManager.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))
        Dim bytearray() As Byte = Nothing
        Dim fileName As String
        If _JeLiHeader Then
            ' The download name carries the Firma folder in the path, while SaveImage and
            ' DeleteImage pass Firma as a separate folder argument with a bare file name.
            fileName = "Firma\Header" & GetFirma.ImageExtenzija
        Else
            fileName = "Firma\Footer" & GetFirma.ImageExtenzija
        End If

        Try
            ' DownloadDocument returns the bytes and writes any service error text into result by
            ' reference.
            bytearray = _CloudDocumentManager.DownloadDocument(gFirmaGUID, fileName, result)
            _CloudDocumentManager.Close()
        Catch
            ' A failed call leaves the channel faulted, so Abort is used instead of Close, and the
            ' exception is rethrown to the thread's starter.
            _CloudDocumentManager.Abort()
            Throw
        End Try
        If bytearray IsNot Nothing Then
            Dim ms As New IO.MemoryStream(bytearray)
            ' An empty result means success; the stream wraps the downloaded bytes and the form's
            ' handler takes it from here.
            If result = "" Then
                Try
                    If System.Threading.Thread.CurrentThread.Name = "HeaderRefresh" Then
                        ' Invoke blocks this worker until the form's handler returns, and any
                        ' exception from that handler is swallowed by the empty Catch below.
                        _clientApp.Invoke(_callClientRefresh, result, _JeLiHeader, ms)
                    ElseIf System.Threading.Thread.CurrentThread.Name = "FooterRefresh" Then
                        _clientApp.Invoke(_callClientRefresh, result, _JeLiHeader, ms)
                    End If
                Catch ex As Exception

                End Try
                System.Threading.Thread.Sleep(1)
            Else
                ' With a service error the form still gets a call, with the error text and no
                ' stream, so it can finish its refresh state.
                MsgBox("REFRESH SLIKA:" & result)
                _clientApp.Invoke(_callClientRefresh, result, _JeLiHeader, Nothing)
            End If
        Else
            Try
                ' No bytes and no exception: the form is told with an empty message and a Nothing
                ' stream.
                _clientApp.Invoke(_callClientRefresh, String.Empty, _JeLiHeader, Nothing)
            Catch ex As InvalidOperationException
                ' The screen was closed meanwhile (saved, or disposed and its handle gone): it takes no picture.
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Returns as soon as the upload is started; the result arrives later in SaveImageCallBack. The
    ''' client is passed as the async state so the callback can end the call and close or abort it.
    ''' </summary>
    Friend Shared Sub SaveImage(ByVal JeLiHeader As Boolean, ByVal poslanaSlika() As Byte)
        Dim _CloudDocumentManager As New CloudDocumentManager.CloudDocumentManagerClient
        _CloudDocumentManager.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        _CloudDocumentManager.ClientCredentials.UserName.Password = gAutoLoginPassword
        _CloudDocumentManager.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))
        Dim callbackHandler As AsyncCallback
        callbackHandler = New AsyncCallback(AddressOf SaveImageCallBack)
        Dim fileName As String
        If JeLiHeader Then
            fileName = "Header" & GetFirma.ImageExtenzija
        Else
            fileName = "Footer" & GetFirma.ImageExtenzija
        End If

        _CloudDocumentManager.BeginUploadDocument(gFirmaGUID, "Firma", fileName, "", poslanaSlika, callbackHandler, _CloudDocumentManager)
    End Sub

    ''' <summary>
    ''' Runs when the upload finishes and may run off the UI thread. A numeric status such as "42"
    ''' is shown as LR(42, -1); any other non-blank text is shown as it stands; a blank status means
    ''' success.
    ''' </summary>
    Private Shared Sub SaveImageCallBack(ByVal resault As IAsyncResult)
        Dim client As CloudDocumentManager.CloudDocumentManagerClient = DirectCast(resault.AsyncState, CloudDocumentManager.CloudDocumentManagerClient)
        Dim status As String
        Try
            status = client.EndUploadDocument(resault)
        Catch ex As Exception
            ' After a transport or service fault the channel cannot be closed normally, so it is
            ' aborted and the error goes to GlobalServiceMessage instead of ErrorMessage.
            client.Abort()
            GlobalServiceMessage("classMojaFirmaImages-SaveImageCallBack", ex.ToString)
            Return
        End Try
        If Not String.IsNullOrWhiteSpace(status) Then
            If IsNumeric(status) Then
                ErrorMessage(LR(CInt(status), -1))
            Else
                ErrorMessage(status)
            End If
        End If
        ' Reached only when EndUploadDocument succeeded, including when it returned an error
        ' status.
        client.Close()
    End Sub

    Friend Shared Sub DeleteImage(ByVal JeLiHeader As Boolean)
        Dim _CloudDocumentManager As New CloudDocumentManager.CloudDocumentManagerClient
        _CloudDocumentManager.ClientCredentials.UserName.UserName = gAutoLoginKorisnik
        _CloudDocumentManager.ClientCredentials.UserName.Password = gAutoLoginPassword
        _CloudDocumentManager.Endpoint.Address = New System.ServiceModel.EndpointAddress(Get_BL_Service_URI("CloudDocumentManager"))
        Dim fileName As String
        If JeLiHeader Then
            fileName = "Header" & GetFirma.ImageExtenzija
        Else
            fileName = "Footer" & GetFirma.ImageExtenzija
        End If

        ' Same fire-and-forget pattern as SaveImage: the client is the async state and
        ' DeleteImageCallBack finishes the call.
        _CloudDocumentManager.BeginDeleteDocument(gFirmaGUID, "Firma", fileName, New AsyncCallback(AddressOf DeleteImageCallBack), _CloudDocumentManager)
    End Sub

    Private Shared Sub DeleteImageCallBack(ByVal resault As IAsyncResult)
        Dim client As CloudDocumentManager.CloudDocumentManagerClient = DirectCast(resault.AsyncState, CloudDocumentManager.CloudDocumentManagerClient)
        Try
            Dim status As String = client.EndDeleteDocument(resault)
            ' Closed before the status is shown, so the channel is released even while an error
            ' box is open.
            client.Close()
            ' A non-blank reply is the service's error text.
            If Not String.IsNullOrWhiteSpace(status) Then ErrorMessage(status)
        Catch ex As Exception
            client.Abort()
            GlobalServiceMessage("classMojaFirmaImages-DeleteImageCallBack", ex.ToString)
        End Try
    End Sub
End Class

Public Class classFirmaSettings
    Private _Naziv As String
    Public Property Naziv() As String
        Get
            Return _Naziv
        End Get
        Set(ByVal Value As String)
            _Naziv = Value
        End Set
    End Property

    Private _value1 As String
    Public Property Value1() As String
        Get
            Return _value1
        End Get
        Set(ByVal Value As String)
            _value1 = Value
        End Set
    End Property
    Private _value2 As String
    Public Property Value2() As String
        Get
            Return _value2
        End Get
        Set(ByVal Value As String)
            _value2 = Value
        End Set
    End Property
    Private _uBazi As Short
    Public Property uBazi() As Short
        Get
            Return _uBazi
        End Get
        Set(ByVal Value As Short)
            _uBazi = Value
        End Set
    End Property
End Class

''' <summary>
''' Holds a year number, a Boolean flag read by colFirmaGodine.IsZakljucana, a user Guid and a
''' date-time.
''' </summary>
Public Class FirmaGodine
    Private _godina As Short
    Private _zakljucana As Boolean
    Private _userID As Guid
    Private _datum_vrijeme As Date

    Public Property Godina() As Short
        Get
            Return _godina
        End Get

        Set(ByVal Value As Short)
            _godina = Value
        End Set
    End Property

    Public Property Zakljucana() As Boolean
        Get
            Return _zakljucana
        End Get

        Set(ByVal Value As Boolean)
            _zakljucana = Value
        End Set
    End Property

    Public Property UserID() As Guid
        Get
            Return _userID
        End Get
        Set(ByVal Value As Guid)
            _userID = Value
        End Set
    End Property
    Public Property Datum_Vrijeme() As Date
        Get
            Return _datum_vrijeme
        End Get
        Set(ByVal Value As Date)
            _datum_vrijeme = Value
        End Set
    End Property
End Class

''' <summary>
''' Items are looked up by a string key; keyed adds throw on a duplicate key, and Item throws on an
''' unknown key.
''' </summary>
Public Class colFirmaGodine
    Implements IDisposable
    Implements System.Collections.IEnumerable
    Private mCol As Collection

    Public Sub New()
        MyBase.New()
        mCol = New Collection
    End Sub

    Default Public ReadOnly Property Item(ByVal Key As String) As FirmaGodine
        Get
            Return DirectCast(mCol.Item(Key), FirmaGodine)
        End Get
    End Property

    Public ReadOnly Property Count() As Integer
        Get
            Return mCol.Count
        End Get
    End Property

    Friend Overloads Sub Add(ByVal value As FirmaGodine, ByVal Key As String)
        mCol.Add(value, Key)
    End Sub

    Friend Overloads Sub Add(ByVal obj As Object)
        ' Adds an item without a key, so it can be reached only by enumeration and never through
        ' Item, Contains or IsZakljucana.
        mCol.Add(obj)
    End Sub

    Friend Overloads Sub Remove(ByRef Key As String)
        mCol.Remove(Key)
    End Sub

    Friend Overloads Function Contains(ByVal Key As String) As Boolean
        Dim o As Boolean
        Try
            ' Any exception from the lookup is turned into False rather than passed to the caller.
            o = mCol.Contains(Key)
        Catch ex As Exception
            o = False
        End Try

        Return o
    End Function

    Friend Overloads Function IsZakljucana(ByVal Key As String) As Boolean
        Dim o As Boolean
        Try
            If mCol.Contains(Key) Then
                ' Late-bound access on the stored object; a missing key, or an item without a
                ' Zakljucana member, yields False.
                o = mCol(Key).Zakljucana
            Else
                o = False
            End If
        Catch ex As Exception
            o = False
        End Try

        Return o
    End Function

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        ' Enumerates the stored values in insertion order, not the keys.
        Return mCol.GetEnumerator()
    End Function

#Region "IDisposable Support"
    ' IDisposable
    Protected Overridable Overloads Sub Dispose(ByVal disposing As Boolean)
        ' There is nothing to release; Dispose only records that it ran, and repeated calls are
        ' harmless.
        If Not Me.disposedValue Then
        End If
        Me.disposedValue = True
    End Sub

    Dim disposedValue As Boolean ' To detect redundant calls

    Overloads Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
