' Wraps a set of ICloudSifrarnici service operations in a WCF client, each offered in up to three
' call styles that share one pipeline. Synchronous methods and the Begin/End pairs forward
' straight to the base class Channel proxy. Each XAsync method hands ClientBase.InvokeAsync three
' cached delegates: an OnBegin adapter that unpacks a positional Object array into typed arguments
' and calls Begin, an OnEnd adapter that calls End and packs out parameters followed by the return
' value into an Object array, and an OnCompleted handler that raises a typed event. The order of
' each inValues array and each results array is shared between these adapters and the
' completed-event argument types, so both sides must change together. Snimi_Politike also wraps
' its arguments in a SifReq3 request and unwraps a SifResp3 response.
Imports System.Data
Imports System.Security
Imports System.Security.Permissions
Imports System.ServiceModel

Namespace CloudSifrarnici
Partial Public Class CloudSifrarniciClient
    Inherits System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici)
    Implements LineWin.CloudSifrarnici.ICloudSifrarnici

    ''' <summary>
    ''' Runs after InvokeAsync finishes a Snimi_KursnaLista call. The state is the base class
    ''' InvokeAsyncCompletedEventArgs carrying the packed results, any error, the cancel flag and
    ''' the caller's userState, and all four are copied unchanged into the typed event args.
    ''' </summary>
    Private Sub OnSnimi_KursnaListaCompleted(ByVal state As Object)
        ' Snimi_KursnaListaCompletedEvent is the hidden backing field VB creates for the
        ' Snimi_KursnaListaCompleted event. It is Nothing while no handler is attached, and then
        ' the outcome, including any error, is dropped without raising anything.
        If (Not (Me.Snimi_KursnaListaCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
            RaiseEvent Snimi_KursnaListaCompleted(Me, New Snimi_KursnaListaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Convenience overload that starts the call with a Nothing userState, so handlers cannot tell
    ''' concurrent calls apart by their state.
    ''' </summary>
    Public Sub Snimi_KursnaListaAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet)
        Me.Snimi_KursnaListaAsync(FirmaID, isNew, DSS, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based entry point that returns at once; the outcome arrives later through the
    ''' Snimi_KursnaListaCompleted event. The three delegate fields are created on first use and
    ''' then reused for every later call on this client instance.
    ''' </summary>
    Public Sub Snimi_KursnaListaAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal userState As Object)
        If (Me.onBeginSnimi_KursnaListaDelegate Is Nothing) Then
            Me.onBeginSnimi_KursnaListaDelegate = AddressOf Me.OnBeginSnimi_KursnaLista
        End If
        If (Me.onEndSnimi_KursnaListaDelegate Is Nothing) Then
            Me.onEndSnimi_KursnaListaDelegate = AddressOf Me.OnEndSnimi_KursnaLista
        End If
        If (Me.onSnimi_KursnaListaCompletedDelegate Is Nothing) Then
            Me.onSnimi_KursnaListaCompletedDelegate = AddressOf Me.OnSnimi_KursnaListaCompleted
        End If
        ' The Object array order FirmaID, isNew, DSS is what the begin adapter reads back by
        ' index, so changing it here means changing the adapter too.
        MyBase.InvokeAsync(Me.onBeginSnimi_KursnaListaDelegate, New Object() {FirmaID, isNew, DSS}, Me.onEndSnimi_KursnaListaDelegate, Me.onSnimi_KursnaListaCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Blocking call sent straight through the base class Channel proxy; the returned string is
    ''' whatever the service sends back.
    ''' </summary>
    Public Function Brisi_KursnaLista(ByVal Firma As String, ByVal ID As Integer) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Brisi_KursnaLista
        Return MyBase.Channel.Brisi_KursnaLista(Firma, ID)
    End Function

    ''' <summary>
    ''' Begin half of the asynchronous pattern pair. The callback fires when the reply is ready, and
    ''' the IAsyncResult must then be passed to EndBrisi_KursnaLista to collect the string result or
    ''' the fault.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginBrisi_KursnaLista(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginBrisi_KursnaLista
        Return MyBase.Channel.BeginBrisi_KursnaLista(Firma, ID, callback, asyncState)
    End Function

    ''' <summary>
    ''' Completes a call started by BeginBrisi_KursnaLista; a service fault or communication error
    ''' surfaces here as an exception, not at Begin.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndBrisi_KursnaLista(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndBrisi_KursnaLista
        Return MyBase.Channel.EndBrisi_KursnaLista(result)
    End Function

    ''' <summary>
    ''' Adapter invoked by InvokeAsync: index 0 is Firma and index 1 is ID, matching the array built
    ''' in Brisi_KursnaListaAsync. CType on index 1 needs a value convertible to Integer.
    ''' </summary>
    Private Function OnBeginBrisi_KursnaLista(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim Firma As String = CType(inValues(0), String)
        Dim ID As Integer = CType(inValues(1), Integer)
        Return Me.BeginBrisi_KursnaLista(Firma, ID, callback, asyncState)
    End Function

    ''' <summary>
    ''' Packs the single string result as element 0 of the results array, which InvokeAsync later
    ''' hands to the completed handler as e.Results.
    ''' </summary>
    Private Function OnEndBrisi_KursnaLista(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndBrisi_KursnaLista(result)
        Return New Object() {retVal}
    End Function

    ''' <summary>
    ''' Raises Brisi_KursnaListaCompleted only when a handler is attached; the packed results,
    ''' error, cancel flag and userState pass through unchanged.
    ''' </summary>
    Private Sub OnBrisi_KursnaListaCompleted(ByVal state As Object)
        If (Not (Me.Brisi_KursnaListaCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
            RaiseEvent Brisi_KursnaListaCompleted(Me, New Brisi_KursnaListaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Starts the call with no userState.
    ''' </summary>
    Public Sub Brisi_KursnaListaAsync(ByVal Firma As String, ByVal ID As Integer)
        Me.Brisi_KursnaListaAsync(Firma, ID, Nothing)
    End Sub

    ''' <summary>
    ''' Builds the begin, end and completed delegates once, then hands them to InvokeAsync with the
    ''' arguments {Firma, ID} in the positions OnBeginBrisi_KursnaLista expects.
    ''' </summary>
    Public Sub Brisi_KursnaListaAsync(ByVal Firma As String, ByVal ID As Integer, ByVal userState As Object)
        If (Me.onBeginBrisi_KursnaListaDelegate Is Nothing) Then
            Me.onBeginBrisi_KursnaListaDelegate = AddressOf Me.OnBeginBrisi_KursnaLista
        End If
        If (Me.onEndBrisi_KursnaListaDelegate Is Nothing) Then
            Me.onEndBrisi_KursnaListaDelegate = AddressOf Me.OnEndBrisi_KursnaLista
        End If
        If (Me.onBrisi_KursnaListaCompletedDelegate Is Nothing) Then
            Me.onBrisi_KursnaListaCompletedDelegate = AddressOf Me.OnBrisi_KursnaListaCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginBrisi_KursnaListaDelegate, New Object() {Firma, ID}, Me.onEndBrisi_KursnaListaDelegate, Me.onBrisi_KursnaListaCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Synchronous check through the channel. Because sMessage is ByRef, the caller's value is
    ''' sent, and the caller's variable then receives the string the service returns alongside the
    ''' Boolean.
    ''' </summary>
    Public Function Kurs_Postoji(ByVal Firma As String, ByVal Datum As Date, ByRef sMessage As String) As Boolean Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Kurs_Postoji
        Return MyBase.Channel.Kurs_Postoji(Firma, Datum, sMessage)
    End Function

    ''' <summary>
    ''' Begin half for Kurs_Postoji. sMessage is taken ByRef here, but its output is only delivered
    ''' by EndKurs_Postoji, so read it after End and not after Begin.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginKurs_Postoji(ByVal Firma As String, ByVal Datum As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginKurs_Postoji
        Return MyBase.Channel.BeginKurs_Postoji(Firma, Datum, sMessage, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the Boolean result and writes the service's output message into sMessage. In this
    ''' signature the ByRef parameter comes before the IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndKurs_Postoji(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndKurs_Postoji
        Return MyBase.Channel.EndKurs_Postoji(sMessage, result)
    End Function

    Private Function OnBeginKurs_Postoji(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim Firma As String = CType(inValues(0), String)
        Dim Datum As Date = CType(inValues(1), Date)
        ' Index 2 is the message value passed to Kurs_PostojiAsync. It is copied into a local so
        ' it can be passed ByRef to BeginKurs_Postoji, and any change to that local is discarded.
        Dim sMessage As String = CType(inValues(2), String)
        Return Me.BeginKurs_Postoji(Firma, Datum, sMessage, callback, asyncState)
    End Function

    ''' <summary>
    ''' Collects the Kurs_Postoji outcome for the event-based path and returns {sMessage, retVal},
    ''' with the out parameter first and the Boolean last. For example, a reply of True with message
    ''' M yields {M, True}, which becomes e.Results for the completed handler.
    ''' </summary>
    Private Function OnEndKurs_Postoji(ByVal result As System.IAsyncResult) As Object()
        ' GetDefaultValueForInitialization returns the String default, Nothing, which gives the
        ' ByRef local a definite value before EndKurs_Postoji overwrites it.
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
        Dim retVal As Boolean = Me.EndKurs_Postoji(sMessage, result)
        Return New Object() {sMessage, retVal}
    End Function

    ''' <summary>
    ''' Turns the base class completion state into Kurs_PostojiCompletedEventArgs; if no handler is
    ''' attached, the result and any error are discarded.
    ''' </summary>
    Private Sub OnKurs_PostojiCompleted(ByVal state As Object)
        If (Not (Me.Kurs_PostojiCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
            RaiseEvent Kurs_PostojiCompleted(Me, New Kurs_PostojiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Overload without userState. sMessage is passed by value, so the caller's variable is never
    ''' updated and the returned message comes only through the completed event.
    ''' </summary>
    Public Sub Kurs_PostojiAsync(ByVal Firma As String, ByVal Datum As Date, ByVal sMessage As String)
        Me.Kurs_PostojiAsync(Firma, Datum, sMessage, Nothing)
    End Sub

    ''' <summary>
    ''' Caches the three delegates on first use and queues the call. The array {Firma, Datum,
    ''' sMessage} must keep the order that OnBeginKurs_Postoji reads at indexes 0, 1 and 2.
    ''' </summary>
    Public Sub Kurs_PostojiAsync(ByVal Firma As String, ByVal Datum As Date, ByVal sMessage As String, ByVal userState As Object)
        If (Me.onBeginKurs_PostojiDelegate Is Nothing) Then
            Me.onBeginKurs_PostojiDelegate = AddressOf Me.OnBeginKurs_Postoji
        End If
        If (Me.onEndKurs_PostojiDelegate Is Nothing) Then
            Me.onEndKurs_PostojiDelegate = AddressOf Me.OnEndKurs_Postoji
        End If
        If (Me.onKurs_PostojiCompletedDelegate Is Nothing) Then
            Me.onKurs_PostojiCompletedDelegate = AddressOf Me.OnKurs_PostojiCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginKurs_PostojiDelegate, New Object() {Firma, Datum, sMessage}, Me.onEndKurs_PostojiDelegate, Me.onKurs_PostojiCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Synchronous call returning the service's Integer. sMessage is ByRef in both directions, and
    ''' UpdatePostojeceg is forwarded as the given Short without any check here.
    ''' </summary>
    Public Function PromjenaSifre_Partneri(ByVal Firma As String, ByVal NovaSifra As String, ByVal StaraSifra As String, ByVal UpdatePostojeceg As Short, ByRef sMessage As String) As Integer Implements LineWin.CloudSifrarnici.ICloudSifrarnici.PromjenaSifre_Partneri
        Return MyBase.Channel.PromjenaSifre_Partneri(Firma, NovaSifra, StaraSifra, UpdatePostojeceg, sMessage)
    End Function

    ''' <summary>
    ''' Begin half of PromjenaSifre_Partneri; all five operation arguments go to the channel, and
    ''' the output message is obtained from EndPromjenaSifre_Partneri.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginPromjenaSifre_Partneri(ByVal Firma As String, ByVal NovaSifra As String, ByVal StaraSifra As String, ByVal UpdatePostojeceg As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginPromjenaSifre_Partneri
        Return MyBase.Channel.BeginPromjenaSifre_Partneri(Firma, NovaSifra, StaraSifra, UpdatePostojeceg, sMessage, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndPromjenaSifre_Partneri(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndPromjenaSifre_Partneri
        Return MyBase.Channel.EndPromjenaSifre_Partneri(sMessage, result)
    End Function

    ''' <summary>
    ''' Unpacks the five positional values built in PromjenaSifre_PartneriAsync: 0 Firma, 1
    ''' NovaSifra, 2 StaraSifra, 3 UpdatePostojeceg, 4 sMessage. Index 3 arrives boxed as a Short,
    ''' and CType converts it back.
    ''' </summary>
    Private Function OnBeginPromjenaSifre_Partneri(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim Firma As String = CType(inValues(0), String)
        Dim NovaSifra As String = CType(inValues(1), String)
        Dim StaraSifra As String = CType(inValues(2), String)
        Dim UpdatePostojeceg As Short = CType(inValues(3), Short)
        Dim sMessage As String = CType(inValues(4), String)
        Return Me.BeginPromjenaSifre_Partneri(Firma, NovaSifra, StaraSifra, UpdatePostojeceg, sMessage, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns {sMessage, retVal}, with the output message first and the Integer result second; a
    ''' reply of 3 with message M becomes {M, 3} in e.Results.
    ''' </summary>
    Private Function OnEndPromjenaSifre_Partneri(ByVal result As System.IAsyncResult) As Object()
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
        Dim retVal As Integer = Me.EndPromjenaSifre_Partneri(sMessage, result)
        Return New Object() {sMessage, retVal}
    End Function

    ''' <summary>
    ''' Raises PromjenaSifre_PartneriCompleted with the packed results when a handler exists;
    ''' otherwise the outcome is dropped.
    ''' </summary>
    Private Sub OnPromjenaSifre_PartneriCompleted(ByVal state As Object)
        If (Not (Me.PromjenaSifre_PartneriCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
            RaiseEvent PromjenaSifre_PartneriCompleted(Me, New PromjenaSifre_PartneriCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Starts the call with a Nothing userState; the sMessage value is only sent and is never
    ''' written back to the caller.
    ''' </summary>
    Public Sub PromjenaSifre_PartneriAsync(ByVal Firma As String, ByVal NovaSifra As String, ByVal StaraSifra As String, ByVal UpdatePostojeceg As Short, ByVal sMessage As String)
        Me.PromjenaSifre_PartneriAsync(Firma, NovaSifra, StaraSifra, UpdatePostojeceg, sMessage, Nothing)
    End Sub

    ''' <summary>
    ''' Builds the delegates lazily and passes the arguments in the five-slot order that
    ''' OnBeginPromjenaSifre_Partneri depends on.
    ''' </summary>
    Public Sub PromjenaSifre_PartneriAsync(ByVal Firma As String, ByVal NovaSifra As String, ByVal StaraSifra As String, ByVal UpdatePostojeceg As Short, ByVal sMessage As String, ByVal userState As Object)
        If (Me.onBeginPromjenaSifre_PartneriDelegate Is Nothing) Then
            Me.onBeginPromjenaSifre_PartneriDelegate = AddressOf Me.OnBeginPromjenaSifre_Partneri
        End If
        If (Me.onEndPromjenaSifre_PartneriDelegate Is Nothing) Then
            Me.onEndPromjenaSifre_PartneriDelegate = AddressOf Me.OnEndPromjenaSifre_Partneri
        End If
        If (Me.onPromjenaSifre_PartneriCompletedDelegate Is Nothing) Then
            Me.onPromjenaSifre_PartneriCompletedDelegate = AddressOf Me.OnPromjenaSifre_PartneriCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginPromjenaSifre_PartneriDelegate, New Object() {Firma, NovaSifra, StaraSifra, UpdatePostojeceg, sMessage}, Me.onEndPromjenaSifre_PartneriDelegate, Me.onPromjenaSifre_PartneriCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Message-contract form of Snimi_Politike: the whole request travels as one SifReq3 object and
    ''' the reply as one SifResp3. The typed overload below reaches it through a cast to
    ''' ICloudSifrarnici, the interface member it implements.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Function Snimi_Politike(ByVal request As LineWin.CloudSifrarnici.SifReq3) As LineWin.CloudSifrarnici.SifResp3 Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Snimi_Politike
        Return MyBase.Channel.Snimi_Politike(request)
    End Function

    ''' <summary>
    ''' Typed wrapper that packs FirmaID, isNew and DSS into a SifReq3, sends it, and unpacks the
    ''' SifResp3. The Integer result is the response's newID, and sMessage and tmpID come back as
    ''' out parameters; a reply with newID 42 and tmpID 7 returns 42 and sets tmpID to 7.
    ''' </summary>
    Public Function Snimi_Politike(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String, <System.Runtime.InteropServices.OutAttribute()> ByRef tmpID As Integer) As Integer
        Dim inValue As LineWin.CloudSifrarnici.SifReq3 = New LineWin.CloudSifrarnici.SifReq3()
        inValue.FirmaID = FirmaID
        inValue.isNew = isNew
        inValue.DSS = DSS
        ' Calls the request-object implementation through the interface rather than the channel
        ' directly, so the SifReq3 overload stays the single point that talks to the channel.
        Dim retVal As LineWin.CloudSifrarnici.SifResp3 = CType(Me, LineWin.CloudSifrarnici.ICloudSifrarnici).Snimi_Politike(inValue)
        ' sMessage and tmpID are assigned only after a response object comes back, so an exception
        ' from the call leaves them unassigned by this method.
        sMessage = retVal.sMessage
        tmpID = retVal.tmpID
        Return retVal.newID
    End Function

    ''' <summary>
    ''' Asynchronous begin for the request-object form, forwarded directly to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Function BeginSnimi_Politike(ByVal request As LineWin.CloudSifrarnici.SifReq3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginSnimi_Politike
        Return MyBase.Channel.BeginSnimi_Politike(request, callback, asyncState)
    End Function

    ''' <summary>
    ''' Typed begin used by the event-based path. It builds the same SifReq3 as the synchronous
    ''' wrapper and starts the request-object call through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginSnimi_Politike(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As LineWin.CloudSifrarnici.SifReq3 = New LineWin.CloudSifrarnici.SifReq3()
        inValue.FirmaID = FirmaID
        inValue.isNew = isNew
        inValue.DSS = DSS
        Return CType(Me, LineWin.CloudSifrarnici.ICloudSifrarnici).BeginSnimi_Politike(inValue, callback, asyncState)
    End Function

    ''' <summary>
    ''' Finishes the request-object call and returns the raw SifResp3.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Function EndSnimi_Politike(ByVal result As System.IAsyncResult) As LineWin.CloudSifrarnici.SifResp3 Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndSnimi_Politike
        Return MyBase.Channel.EndSnimi_Politike(result)
    End Function

    ''' <summary>
    ''' Typed end that unwraps SifResp3 the same way as the synchronous wrapper, returning newID and
    ''' writing sMessage and tmpID, so both paths report identical values.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndSnimi_Politike(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String, <System.Runtime.InteropServices.OutAttribute()> ByRef tmpID As Integer) As Integer
        Dim retVal As LineWin.CloudSifrarnici.SifResp3 = CType(Me, LineWin.CloudSifrarnici.ICloudSifrarnici).EndSnimi_Politike(result)
        sMessage = retVal.sMessage
        tmpID = retVal.tmpID
        Return retVal.newID
    End Function

    ''' <summary>
    ''' Reads FirmaID, isNew and DSS from positions 0 to 2 of the array built in
    ''' Snimi_PolitikeAsync, casts DSS back to DataSet, and starts the typed begin.
    ''' </summary>
    Private Function OnBeginSnimi_Politike(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim isNew As Boolean = CType(inValues(1), Boolean)
        Dim DSS As System.Data.DataSet = CType(inValues(2), System.Data.DataSet)
        Return Me.BeginSnimi_Politike(FirmaID, isNew, DSS, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns three values in the order {sMessage, tmpID, newID}: out parameters in signature
    ''' order, then the result. With newID 42 and tmpID 7 the array is {sMessage, 7, 42}, and
    ''' e.Results carries that order into Snimi_PolitikeCompletedEventArgs.
    ''' </summary>
    Private Function OnEndSnimi_Politike(ByVal result As System.IAsyncResult) As Object()
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
        ' The Integer default is 0, so tmpID holds 0 until EndSnimi_Politike assigns the value
        ' from the response.
        Dim tmpID As Integer = Me.GetDefaultValueForInitialization(Of Integer)
        Dim retVal As Integer = Me.EndSnimi_Politike(result, sMessage, tmpID)
        Return New Object() {sMessage, tmpID, retVal}
    End Function

    ''' <summary>
    ''' Raises Snimi_PolitikeCompleted with the three-slot results array when a handler is attached.
    ''' </summary>
    Private Sub OnSnimi_PolitikeCompleted(ByVal state As Object)
        If (Not (Me.Snimi_PolitikeCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
            RaiseEvent Snimi_PolitikeCompleted(Me, New Snimi_PolitikeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Starts the save with no userState.
    ''' </summary>
    Public Sub Snimi_PolitikeAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet)
        Me.Snimi_PolitikeAsync(FirmaID, isNew, DSS, Nothing)
    End Sub

    ''' <summary>
    ''' Creates the begin, end and completed delegates on the first call and reuses them.
    ''' InvokeAsync runs begin with {FirmaID, isNew, DSS}, then end to pack the results, then the
    ''' completed delegate with those results.
    ''' </summary>
    Public Sub Snimi_PolitikeAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal userState As Object)
        If (Me.onBeginSnimi_PolitikeDelegate Is Nothing) Then
            Me.onBeginSnimi_PolitikeDelegate = AddressOf Me.OnBeginSnimi_Politike
        End If
        If (Me.onEndSnimi_PolitikeDelegate Is Nothing) Then
            Me.onEndSnimi_PolitikeDelegate = AddressOf Me.OnEndSnimi_Politike
        End If
        If (Me.onSnimi_PolitikeCompletedDelegate Is Nothing) Then
            Me.onSnimi_PolitikeCompletedDelegate = AddressOf Me.OnSnimi_PolitikeCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginSnimi_PolitikeDelegate, New Object() {FirmaID, isNew, DSS}, Me.onEndSnimi_PolitikeDelegate, Me.onSnimi_PolitikeCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Synchronous delete by ID through the channel, returning the service's string.
    ''' </summary>
    Public Function Brisi_Politike(ByVal Firma As String, ByVal ID As Integer) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Brisi_Politike
        Return MyBase.Channel.Brisi_Politike(Firma, ID)
    End Function

    ''' <summary>
    ''' Begin half; the string reply is collected by EndBrisi_Politike.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginBrisi_Politike(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginBrisi_Politike
        Return MyBase.Channel.BeginBrisi_Politike(Firma, ID, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndBrisi_Politike(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndBrisi_Politike
        Return MyBase.Channel.EndBrisi_Politike(result)
    End Function

    ''' <summary>
    ''' Index 0 is Firma and index 1 is ID, matching the order in Brisi_PolitikeAsync.
    ''' </summary>
    Private Function OnBeginBrisi_Politike(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim Firma As String = CType(inValues(0), String)
        Dim ID As Integer = CType(inValues(1), Integer)
        Return Me.BeginBrisi_Politike(Firma, ID, callback, asyncState)
    End Function

    ''' <summary>
    ''' Packs the string reply as the only element of the results array.
    ''' </summary>
    Private Function OnEndBrisi_Politike(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndBrisi_Politike(result)
        Return New Object() {retVal}
    End Function

    ''' <summary>
    ''' Raises Brisi_PolitikeCompleted when a handler is attached; otherwise the results and any
    ''' error are dropped.
    ''' </summary>
    Private Sub OnBrisi_PolitikeCompleted(ByVal state As Object)
        If (Not (Me.Brisi_PolitikeCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
            RaiseEvent Brisi_PolitikeCompleted(Me, New Brisi_PolitikeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Sub Brisi_PolitikeAsync(ByVal Firma As String, ByVal ID As Integer)
        Me.Brisi_PolitikeAsync(Firma, ID, Nothing)
    End Sub

    ''' <summary>
    ''' Caches the delegates once per client instance and queues the call with {Firma, ID}.
    ''' </summary>
    Public Sub Brisi_PolitikeAsync(ByVal Firma As String, ByVal ID As Integer, ByVal userState As Object)
        If (Me.onBeginBrisi_PolitikeDelegate Is Nothing) Then
            Me.onBeginBrisi_PolitikeDelegate = AddressOf Me.OnBeginBrisi_Politike
        End If
        If (Me.onEndBrisi_PolitikeDelegate Is Nothing) Then
            Me.onEndBrisi_PolitikeDelegate = AddressOf Me.OnEndBrisi_Politike
        End If
        If (Me.onBrisi_PolitikeCompletedDelegate Is Nothing) Then
            Me.onBrisi_PolitikeCompletedDelegate = AddressOf Me.OnBrisi_PolitikeCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginBrisi_PolitikeDelegate, New Object() {Firma, ID}, Me.onEndBrisi_PolitikeDelegate, Me.onBrisi_PolitikeCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Synchronous call with Firma and Naziv, forwarded as given, returning the service's string.
    ''' </summary>
    Public Function BrisiSVE_Politke(ByVal Firma As String, ByVal Naziv As String) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BrisiSVE_Politke
        Return MyBase.Channel.BrisiSVE_Politke(Firma, Naziv)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginBrisiSVE_Politke(ByVal Firma As String, ByVal Naziv As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginBrisiSVE_Politke
        Return MyBase.Channel.BeginBrisiSVE_Politke(Firma, Naziv, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndBrisiSVE_Politke(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndBrisiSVE_Politke
        Return MyBase.Channel.EndBrisiSVE_Politke(result)
    End Function

    ''' <summary>
    ''' Index 0 is Firma and index 1 is Naziv, as placed by BrisiSVE_PolitkeAsync.
    ''' </summary>
    Private Function OnBeginBrisiSVE_Politke(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim Firma As String = CType(inValues(0), String)
        Dim Naziv As String = CType(inValues(1), String)
        Return Me.BeginBrisiSVE_Politke(Firma, Naziv, callback, asyncState)
    End Function

    ''' <summary>
    ''' Wraps the string reply in a one-element results array for the completed handler.
    ''' </summary>
    Private Function OnEndBrisiSVE_Politke(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndBrisiSVE_Politke(result)
        Return New Object() {retVal}
    End Function

    ''' <summary>
    ''' Raises BrisiSVE_PolitkeCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnBrisiSVE_PolitkeCompleted(ByVal state As Object)
        If (Not (Me.BrisiSVE_PolitkeCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
            RaiseEvent BrisiSVE_PolitkeCompleted(Me, New BrisiSVE_PolitkeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Sub BrisiSVE_PolitkeAsync(ByVal Firma As String, ByVal Naziv As String)
        Me.BrisiSVE_PolitkeAsync(Firma, Naziv, Nothing)
    End Sub

    ''' <summary>
    ''' Caches the delegates on first use and queues the call with {Firma, Naziv}.
    ''' </summary>
    Public Sub BrisiSVE_PolitkeAsync(ByVal Firma As String, ByVal Naziv As String, ByVal userState As Object)
        If (Me.onBeginBrisiSVE_PolitkeDelegate Is Nothing) Then
            Me.onBeginBrisiSVE_PolitkeDelegate = AddressOf Me.OnBeginBrisiSVE_Politke
        End If
        If (Me.onEndBrisiSVE_PolitkeDelegate Is Nothing) Then
            Me.onEndBrisiSVE_PolitkeDelegate = AddressOf Me.OnEndBrisiSVE_Politke
        End If
        If (Me.onBrisiSVE_PolitkeCompletedDelegate Is Nothing) Then
            Me.onBrisiSVE_PolitkeCompletedDelegate = AddressOf Me.OnBrisiSVE_PolitkeCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginBrisiSVE_PolitkeDelegate, New Object() {Firma, Naziv}, Me.onEndBrisiSVE_PolitkeDelegate, Me.onBrisiSVE_PolitkeCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Sends IDS to the service as one string value; this client neither splits nor checks it.
    ''' </summary>
    Public Function Brisi_Politike_Multiple(ByVal Firma As String, ByVal IDS As String) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Brisi_Politike_Multiple
        Return MyBase.Channel.Brisi_Politike_Multiple(Firma, IDS)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginBrisi_Politike_Multiple(ByVal Firma As String, ByVal IDS As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginBrisi_Politike_Multiple
        Return MyBase.Channel.BeginBrisi_Politike_Multiple(Firma, IDS, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndBrisi_Politike_Multiple(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndBrisi_Politike_Multiple
        Return MyBase.Channel.EndBrisi_Politike_Multiple(result)
    End Function

    ''' <summary>
    ''' Both positions hold strings: 0 is Firma and 1 is IDS.
    ''' </summary>
    Private Function OnBeginBrisi_Politike_Multiple(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim Firma As String = CType(inValues(0), String)
        Dim IDS As String = CType(inValues(1), String)
        Return Me.BeginBrisi_Politike_Multiple(Firma, IDS, callback, asyncState)
    End Function

    ''' <summary>
    ''' Packs the string reply as element 0 of the results array.
    ''' </summary>
    Private Function OnEndBrisi_Politike_Multiple(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndBrisi_Politike_Multiple(result)
        Return New Object() {retVal}
    End Function

    ''' <summary>
    ''' Raises Brisi_Politike_MultipleCompleted with the packed reply when a handler is attached.
    ''' </summary>
    Private Sub OnBrisi_Politike_MultipleCompleted(ByVal state As Object)
        If (Not (Me.Brisi_Politike_MultipleCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
            RaiseEvent Brisi_Politike_MultipleCompleted(Me, New Brisi_Politike_MultipleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Sub Brisi_Politike_MultipleAsync(ByVal Firma As String, ByVal IDS As String)
        Me.Brisi_Politike_MultipleAsync(Firma, IDS, Nothing)
    End Sub

    ''' <summary>
    ''' Builds the delegates lazily and queues the call with {Firma, IDS} in the order the begin
    ''' adapter reads.
    ''' </summary>
    Public Sub Brisi_Politike_MultipleAsync(ByVal Firma As String, ByVal IDS As String, ByVal userState As Object)
        If (Me.onBeginBrisi_Politike_MultipleDelegate Is Nothing) Then
            Me.onBeginBrisi_Politike_MultipleDelegate = AddressOf Me.OnBeginBrisi_Politike_Multiple
        End If
        If (Me.onEndBrisi_Politike_MultipleDelegate Is Nothing) Then
            Me.onEndBrisi_Politike_MultipleDelegate = AddressOf Me.OnEndBrisi_Politike_Multiple
        End If
        If (Me.onBrisi_Politike_MultipleCompletedDelegate Is Nothing) Then
            Me.onBrisi_Politike_MultipleCompletedDelegate = AddressOf Me.OnBrisi_Politike_MultipleCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginBrisi_Politike_MultipleDelegate, New Object() {Firma, IDS}, Me.onEndBrisi_Politike_MultipleDelegate, Me.onBrisi_Politike_MultipleCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Synchronous call with only FirmaID, returning the Boolean the service reports.
    ''' </summary>
    Public Function Update_Politike_VrijemeDo(ByVal FirmaID As String) As Boolean Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Update_Politike_VrijemeDo
        Return MyBase.Channel.Update_Politike_VrijemeDo(FirmaID)
    End Function

    ''' <summary>
    ''' Begin half for Update_Politike_VrijemeDo; the Boolean comes from
    ''' EndUpdate_Politike_VrijemeDo.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginUpdate_Politike_VrijemeDo(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginUpdate_Politike_VrijemeDo
        Return MyBase.Channel.BeginUpdate_Politike_VrijemeDo(FirmaID, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndUpdate_Politike_VrijemeDo(ByVal result As System.IAsyncResult) As Boolean Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndUpdate_Politike_VrijemeDo
        Return MyBase.Channel.EndUpdate_Politike_VrijemeDo(result)
    End Function

    ''' <summary>
    ''' Unpacks the single FirmaID from position 0 and starts the begin call.
    ''' </summary>
    Private Function OnBeginUpdate_Politike_VrijemeDo(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Return Me.BeginUpdate_Politike_VrijemeDo(FirmaID, callback, asyncState)
    End Function

    ''' <summary>
    ''' Packs the Boolean reply as element 0 of a one-slot results array, the same shape the other
    ''' single-result adapters use.
    ''' </summary>
    Private Function OnEndUpdate_Politike_VrijemeDo(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As Boolean = Me.EndUpdate_Politike_VrijemeDo(result)
        Return New Object() {retVal}
    End Function

End Class
End Namespace
