' Implements the client side of the service operations Snimi_Kanton, Brisi_Kanton, Snimi_Drzava,
' Brisi_Drzava, Brisi_Partneri, Snimi_Tarife, Brisi_Tarife, Snimi_CarinskeTarife and part of
' Brisi_Grad, on a WCF ClientBase over ICloudSifrarnici. Most operations come in three call
' styles. A synchronous method forwards to the channel. A Begin/End pair follows the IAsyncResult
' pattern. An ...Async method with a ...Completed event boxes its arguments into an object array
' for ClientBase.InvokeAsync, which passes it to a private OnBegin adapter, sends the IAsyncResult
' through a private OnEnd adapter, and posts the results to an OnCompleted handler that raises the
' event. The SifReq3 operations wrap their three inputs in that request and split the response
' into out parameters. Snimi_Tarife runs its asynchronous form on a delegate's worker thread
' rather than on the channel.
Namespace CloudSifrarnici

    Partial Public Class CloudSifrarniciClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici)
        Implements LineWin.CloudSifrarnici.ICloudSifrarnici

        ''' <summary>
        ''' End adapter handed to InvokeAsync: it calls EndBrisi_Grad to collect the service's
        ''' string reply and boxes it into a one-element array. That array becomes e.Results in
        ''' OnBrisi_GradCompleted, so the reply sits at index 0. If EndBrisi_Grad throws,
        ''' InvokeAsync reports the exception through e.Error instead of a results array.
        ''' </summary>
        Private Function OnEndBrisi_Grad(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndBrisi_Grad(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Receives the InvokeAsyncCompletedEventArgs that InvokeAsync posts back on the
        ''' synchronization context captured when the call started, such as a UI thread, so handlers
        ''' may touch that context's objects directly.
        ''' </summary>
        Private Sub OnBrisi_GradCompleted(ByVal state As Object)
            ' Brisi_GradCompletedEvent is the backing field VB creates for the event. When no
            ' handler is attached, the completion is dropped and no event args object is built.
            If (Not (Me.Brisi_GradCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                ' Results, error, cancellation flag and user state are copied one to one into the
                ' operation-specific args type, which is what handlers of Brisi_GradCompleted
                ' receive.
                RaiseEvent Brisi_GradCompleted(Me, New Brisi_GradCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Overload without user state; it passes Nothing, so handlers cannot tell concurrent calls
        ''' apart by UserState.
        ''' </summary>
        Public Overloads Sub Brisi_GradAsync(ByVal Firma As String, ByVal ID As Integer)
            Me.Brisi_GradAsync(Firma, ID, Nothing)
        End Sub

        Public Overloads Sub Brisi_GradAsync(ByVal Firma As String, ByVal ID As Integer, ByVal userState As Object)
            ' Each of the three adapter delegates is created on first use and kept in a field, so
            ' later calls on the same client reuse one delegate instance instead of allocating new
            ' ones.
            If (Me.onBeginBrisi_GradDelegate Is Nothing) Then
                Me.onBeginBrisi_GradDelegate = AddressOf Me.OnBeginBrisi_Grad
            End If
            If (Me.onEndBrisi_GradDelegate Is Nothing) Then
                Me.onEndBrisi_GradDelegate = AddressOf Me.OnEndBrisi_Grad
            End If
            If (Me.onBrisi_GradCompletedDelegate Is Nothing) Then
                Me.onBrisi_GradCompletedDelegate = AddressOf Me.OnBrisi_GradCompleted
            End If
            ' InvokeAsync hands this array unchanged to the begin adapter, so its order must match
            ' the order the adapter unpacks it. The method returns at once, and the outcome
            ' arrives only through the Brisi_GradCompleted event.
            MyBase.InvokeAsync(Me.onBeginBrisi_GradDelegate, New Object() {Firma, ID}, Me.onEndBrisi_GradDelegate, Me.onBrisi_GradCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Interface implementation of the message-contract form, hidden from IntelliSense by the
        ''' EditorBrowsable attribute. It sends the SifReq3 over the channel that ClientBase creates
        ''' on first access and returns the SifResp3 as received.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function Snimi_Kanton(ByVal request As LineWin.CloudSifrarnici.SifReq3) As LineWin.CloudSifrarnici.SifResp3 Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Snimi_Kanton
            Return MyBase.Channel.Snimi_Kanton(request)
        End Function

        ''' <summary>
        ''' Flattens the message contract for callers. The three inputs go into a fresh SifReq3, and
        ''' the response is split so that newID is the return value while sMessage and tmpID come
        ''' back as out parameters. For a reply with newID 15, tmpID 3 and sMessage "OK", the call
        ''' returns 15 and sets tmpID to 3 and sMessage to "OK".
        ''' </summary>
        Public Function Snimi_Kanton(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String, <System.Runtime.InteropServices.OutAttribute()> ByRef tmpID As Integer) As Integer
            Dim inValue As LineWin.CloudSifrarnici.SifReq3 = New LineWin.CloudSifrarnici.SifReq3()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.DSS = DSS
            ' The cast to ICloudSifrarnici routes the call through the interface member, which is
            ' the overload that talks to the channel.
            Dim retVal As LineWin.CloudSifrarnici.SifResp3 = CType(Me, LineWin.CloudSifrarnici.ICloudSifrarnici).Snimi_Kanton(inValue)
            ' Any exception from the channel call propagates before these assignments, so on
            ' failure the caller's sMessage and tmpID variables keep their previous values.
            sMessage = retVal.sMessage
            tmpID = retVal.tmpID
            Return retVal.newID
        End Function

        ''' <summary>
        ''' Starts the message-contract operation on the channel's own asynchronous path. The
        ''' returned IAsyncResult must later go to an EndSnimi_Kanton overload on this client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function BeginSnimi_Kanton(ByVal request As LineWin.CloudSifrarnici.SifReq3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginSnimi_Kanton
            Return MyBase.Channel.BeginSnimi_Kanton(request, callback, asyncState)
        End Function

        ''' <summary>
        ''' Begin counterpart of the flattened overload: it builds the same SifReq3 as the
        ''' synchronous form but only sends it, leaving the response to be read by the out-parameter
        ''' EndSnimi_Kanton.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginSnimi_Kanton(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudSifrarnici.SifReq3 = New LineWin.CloudSifrarnici.SifReq3()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.DSS = DSS
            Return CType(Me, LineWin.CloudSifrarnici.ICloudSifrarnici).BeginSnimi_Kanton(inValue, callback, asyncState)
        End Function

        ''' <summary>
        ''' Completes the channel call: it waits if the call has not finished yet and rethrows any
        ''' fault or communication error the operation produced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function EndSnimi_Kanton(ByVal result As System.IAsyncResult) As LineWin.CloudSifrarnici.SifResp3 Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndSnimi_Kanton
            Return MyBase.Channel.EndSnimi_Kanton(result)
        End Function

        ''' <summary>
        ''' Accepts the IAsyncResult from either BeginSnimi_Kanton overload, because both reach the
        ''' same channel call. It splits the SifResp3 exactly as the synchronous overload does.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndSnimi_Kanton(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String, <System.Runtime.InteropServices.OutAttribute()> ByRef tmpID As Integer) As Integer
            Dim retVal As LineWin.CloudSifrarnici.SifResp3 = CType(Me, LineWin.CloudSifrarnici.ICloudSifrarnici).EndSnimi_Kanton(result)
            sMessage = retVal.sMessage
            tmpID = retVal.tmpID
            Return retVal.newID
        End Function

        ''' <summary>
        ''' Begin adapter for InvokeAsync. It unpacks the array built by Snimi_KantonAsync, with
        ''' FirmaID at index 0, isNew at 1 and DSS at 2, casting each back from Object (isNew is
        ''' unboxed), and then starts the flattened Begin overload.
        ''' </summary>
        Private Function OnBeginSnimi_Kanton(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0), String)
            Dim isNew As Boolean = CType(inValues(1), Boolean)
            Dim DSS As System.Data.DataSet = CType(inValues(2), System.Data.DataSet)
            Return Me.BeginSnimi_Kanton(FirmaID, isNew, DSS, callback, asyncState)
        End Function

        ''' <summary>
        ''' End adapter. GetDefaultValueForInitialization gives the ByRef locals their starting
        ''' values of Nothing and 0, and EndSnimi_Kanton then overwrites them.
        ''' </summary>
        Private Function OnEndSnimi_Kanton(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim tmpID As Integer = Me.GetDefaultValueForInitialization(Of Integer)()
            Dim retVal As Integer = Me.EndSnimi_Kanton(result, sMessage, tmpID)
            ' This array becomes e.Results, with the message at 0, tmpID at 1 and newID at 2.
            ' Using the earlier example it is {"OK", 3, 15}; reordering it changes what
            ' Snimi_KantonCompletedEventArgs receives at each position.
            Return New Object() {sMessage, tmpID, retVal}
        End Function

        ''' <summary>
        ''' Raises Snimi_KantonCompleted only when a handler is attached, passing results, error,
        ''' cancellation and user state into Snimi_KantonCompletedEventArgs.
        ''' </summary>
        Private Sub OnSnimi_KantonCompleted(ByVal state As Object)
            If (Not (Me.Snimi_KantonCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Snimi_KantonCompleted(Me, New Snimi_KantonCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Overload without user state; it forwards Nothing.
        ''' </summary>
        Public Overloads Sub Snimi_KantonAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet)
            Me.Snimi_KantonAsync(FirmaID, isNew, DSS, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based entry point. The adapter delegates are cached on first use, and the inputs
        ''' are boxed into an array in the order OnBeginSnimi_Kanton reads them back. Nothing is
        ''' returned here; handlers of Snimi_KantonCompleted receive the new ID, tmpID and message.
        ''' </summary>
        Public Overloads Sub Snimi_KantonAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginSnimi_KantonDelegate Is Nothing) Then
                Me.onBeginSnimi_KantonDelegate = AddressOf Me.OnBeginSnimi_Kanton
            End If
            If (Me.onEndSnimi_KantonDelegate Is Nothing) Then
                Me.onEndSnimi_KantonDelegate = AddressOf Me.OnEndSnimi_Kanton
            End If
            If (Me.onSnimi_KantonCompletedDelegate Is Nothing) Then
                Me.onSnimi_KantonCompletedDelegate = AddressOf Me.OnSnimi_KantonCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSnimi_KantonDelegate, New Object() {FirmaID, isNew, DSS}, Me.onEndSnimi_KantonDelegate, Me.onSnimi_KantonCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Forwards Firma and ID straight to the channel and returns its string reply. Because the
        ''' interface member already takes plain parameters, no request wrapper or flattened
        ''' overload is involved.
        ''' </summary>
        Public Function Brisi_Kanton(ByVal Firma As String, ByVal ID As Integer) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Brisi_Kanton
            Return MyBase.Channel.Brisi_Kanton(Firma, ID)
        End Function

        ''' <summary>
        ''' Starts Brisi_Kanton on the channel's asynchronous path; the returned IAsyncResult
        ''' belongs to EndBrisi_Kanton.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginBrisi_Kanton(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginBrisi_Kanton
            Return MyBase.Channel.BeginBrisi_Kanton(Firma, ID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Waits for the channel call if necessary and returns its string, rethrowing any error the
        ''' operation raised.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndBrisi_Kanton(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndBrisi_Kanton
            Return MyBase.Channel.EndBrisi_Kanton(result)
        End Function

        ''' <summary>
        ''' Reads Firma from index 0 and unboxes ID from index 1 of the array built by
        ''' Brisi_KantonAsync. For Brisi_KantonAsync("F1", 12) it reads "F1" and 12 and starts
        ''' BeginBrisi_Kanton with them.
        ''' </summary>
        Private Function OnBeginBrisi_Kanton(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0), String)
            Dim ID As Integer = CType(inValues(1), Integer)
            Return Me.BeginBrisi_Kanton(Firma, ID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Boxes the single string reply so that it lands at e.Results(0) for
        ''' Brisi_KantonCompletedEventArgs.
        ''' </summary>
        Private Function OnEndBrisi_Kanton(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndBrisi_Kanton(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Skips all work when Brisi_KantonCompleted has no subscribers; otherwise it converts the
        ''' generic completion args into the operation-specific type.
        ''' </summary>
        Private Sub OnBrisi_KantonCompleted(ByVal state As Object)
            If (Not (Me.Brisi_KantonCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Brisi_KantonCompleted(Me, New Brisi_KantonCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Overload without user state; it forwards Nothing.
        ''' </summary>
        Public Overloads Sub Brisi_KantonAsync(ByVal Firma As String, ByVal ID As Integer)
            Me.Brisi_KantonAsync(Firma, ID, Nothing)
        End Sub

        ''' <summary>
        ''' The cached delegates are shared by every Brisi_KantonAsync call on this client. The
        ''' array {Firma, ID} must keep the order OnBeginBrisi_Kanton unpacks.
        ''' </summary>
        Public Overloads Sub Brisi_KantonAsync(ByVal Firma As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginBrisi_KantonDelegate Is Nothing) Then
                Me.onBeginBrisi_KantonDelegate = AddressOf Me.OnBeginBrisi_Kanton
            End If
            If (Me.onEndBrisi_KantonDelegate Is Nothing) Then
                Me.onEndBrisi_KantonDelegate = AddressOf Me.OnEndBrisi_Kanton
            End If
            If (Me.onBrisi_KantonCompletedDelegate Is Nothing) Then
                Me.onBrisi_KantonCompletedDelegate = AddressOf Me.OnBrisi_KantonCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginBrisi_KantonDelegate, New Object() {Firma, ID}, Me.onEndBrisi_KantonDelegate, Me.onBrisi_KantonCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Same message-contract shape as Snimi_Kanton, with the same SifReq3 request and SifResp3
        ''' response, sent to the Snimi_Drzava operation on the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function Snimi_Drzava(ByVal request As LineWin.CloudSifrarnici.SifReq3) As LineWin.CloudSifrarnici.SifResp3 Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Snimi_Drzava
            Return MyBase.Channel.Snimi_Drzava(request)
        End Function

        ''' <summary>
        ''' Wraps the inputs in a SifReq3 and unwraps the SifResp3. With a reply of newID 8, tmpID 2
        ''' and sMessage "OK", it returns 8 and sets tmpID to 2 and sMessage to "OK". If the call
        ''' throws, the out variables are left as they were.
        ''' </summary>
        Public Function Snimi_Drzava(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String, <System.Runtime.InteropServices.OutAttribute()> ByRef tmpID As Integer) As Integer
            Dim inValue As LineWin.CloudSifrarnici.SifReq3 = New LineWin.CloudSifrarnici.SifReq3()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.DSS = DSS
            Dim retVal As LineWin.CloudSifrarnici.SifResp3 = CType(Me, LineWin.CloudSifrarnici.ICloudSifrarnici).Snimi_Drzava(inValue)
            sMessage = retVal.sMessage
            tmpID = retVal.tmpID
            Return retVal.newID
        End Function

        ''' <summary>
        ''' Sends the request on the channel's asynchronous path; pair it with an EndSnimi_Drzava
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function BeginSnimi_Drzava(ByVal request As LineWin.CloudSifrarnici.SifReq3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginSnimi_Drzava
            Return MyBase.Channel.BeginSnimi_Drzava(request, callback, asyncState)
        End Function

        ''' <summary>
        ''' Builds the same SifReq3 as the synchronous overload and starts the call without waiting
        ''' for the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginSnimi_Drzava(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudSifrarnici.SifReq3 = New LineWin.CloudSifrarnici.SifReq3()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.DSS = DSS
            Return CType(Me, LineWin.CloudSifrarnici.ICloudSifrarnici).BeginSnimi_Drzava(inValue, callback, asyncState)
        End Function

        ''' <summary>
        ''' Completes the channel call, waiting if needed and rethrowing any error, and returns the
        ''' SifResp3 as received.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function EndSnimi_Drzava(ByVal result As System.IAsyncResult) As LineWin.CloudSifrarnici.SifResp3 Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndSnimi_Drzava
            Return MyBase.Channel.EndSnimi_Drzava(result)
        End Function

        ''' <summary>
        ''' Splits the SifResp3 from either Begin overload: newID is returned, and sMessage and
        ''' tmpID are written to the out parameters.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndSnimi_Drzava(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String, <System.Runtime.InteropServices.OutAttribute()> ByRef tmpID As Integer) As Integer
            Dim retVal As LineWin.CloudSifrarnici.SifResp3 = CType(Me, LineWin.CloudSifrarnici.ICloudSifrarnici).EndSnimi_Drzava(result)
            sMessage = retVal.sMessage
            tmpID = retVal.tmpID
            Return retVal.newID
        End Function

        ''' <summary>
        ''' Unpacks FirmaID, isNew and DSS from indexes 0, 1 and 2 of the array built by
        ''' Snimi_DrzavaAsync and starts the flattened Begin overload.
        ''' </summary>
        Private Function OnBeginSnimi_Drzava(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0), String)
            Dim isNew As Boolean = CType(inValues(1), Boolean)
            Dim DSS As System.Data.DataSet = CType(inValues(2), System.Data.DataSet)
            Return Me.BeginSnimi_Drzava(FirmaID, isNew, DSS, callback, asyncState)
        End Function

        ''' <summary>
        ''' Seeds the ByRef locals with their type defaults, collects the reply, and lays out
        ''' e.Results as message, tmpID, newID, the same order used for Snimi_Kanton.
        ''' </summary>
        Private Function OnEndSnimi_Drzava(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim tmpID As Integer = Me.GetDefaultValueForInitialization(Of Integer)()
            Dim retVal As Integer = Me.EndSnimi_Drzava(result, sMessage, tmpID)
            Return New Object() {sMessage, tmpID, retVal}
        End Function

        ''' <summary>
        ''' Raises Snimi_DrzavaCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnSnimi_DrzavaCompleted(ByVal state As Object)
            If (Not (Me.Snimi_DrzavaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Snimi_DrzavaCompleted(Me, New Snimi_DrzavaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Overload without user state; it forwards Nothing.
        ''' </summary>
        Public Overloads Sub Snimi_DrzavaAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet)
            Me.Snimi_DrzavaAsync(FirmaID, isNew, DSS, Nothing)
        End Sub

        ''' <summary>
        ''' Caches the three adapters on first use and boxes the inputs in the order
        ''' OnBeginSnimi_Drzava expects; results arrive only through Snimi_DrzavaCompleted.
        ''' </summary>
        Public Overloads Sub Snimi_DrzavaAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginSnimi_DrzavaDelegate Is Nothing) Then
                Me.onBeginSnimi_DrzavaDelegate = AddressOf Me.OnBeginSnimi_Drzava
            End If
            If (Me.onEndSnimi_DrzavaDelegate Is Nothing) Then
                Me.onEndSnimi_DrzavaDelegate = AddressOf Me.OnEndSnimi_Drzava
            End If
            If (Me.onSnimi_DrzavaCompletedDelegate Is Nothing) Then
                Me.onSnimi_DrzavaCompletedDelegate = AddressOf Me.OnSnimi_DrzavaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSnimi_DrzavaDelegate, New Object() {FirmaID, isNew, DSS}, Me.onEndSnimi_DrzavaDelegate, Me.onSnimi_DrzavaCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Passes Firma and the Integer ID to the channel and returns the service's string reply.
        ''' </summary>
        Public Function Brisi_Drzava(ByVal Firma As String, ByVal ID As Integer) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Brisi_Drzava
            Return MyBase.Channel.Brisi_Drzava(Firma, ID)
        End Function

        ''' <summary>
        ''' Starts Brisi_Drzava asynchronously; the IAsyncResult is completed by EndBrisi_Drzava.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginBrisi_Drzava(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginBrisi_Drzava
            Return MyBase.Channel.BeginBrisi_Drzava(Firma, ID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Waits for the channel call if necessary and returns its string, rethrowing any error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndBrisi_Drzava(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndBrisi_Drzava
            Return MyBase.Channel.EndBrisi_Drzava(result)
        End Function

        ''' <summary>
        ''' Reads Firma at index 0 and unboxes ID at index 1 of the array from Brisi_DrzavaAsync.
        ''' </summary>
        Private Function OnBeginBrisi_Drzava(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0), String)
            Dim ID As Integer = CType(inValues(1), Integer)
            Return Me.BeginBrisi_Drzava(Firma, ID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Puts the string reply at e.Results(0).
        ''' </summary>
        Private Function OnEndBrisi_Drzava(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndBrisi_Drzava(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Converts the generic completion args into Brisi_DrzavaCompletedEventArgs when at least
        ''' one handler is attached.
        ''' </summary>
        Private Sub OnBrisi_DrzavaCompleted(ByVal state As Object)
            If (Not (Me.Brisi_DrzavaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Brisi_DrzavaCompleted(Me, New Brisi_DrzavaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Overload without user state; it forwards Nothing.
        ''' </summary>
        Public Overloads Sub Brisi_DrzavaAsync(ByVal Firma As String, ByVal ID As Integer)
            Me.Brisi_DrzavaAsync(Firma, ID, Nothing)
        End Sub

        ''' <summary>
        ''' Caches the adapters and sends {Firma, ID} through InvokeAsync; the outcome comes back
        ''' only through Brisi_DrzavaCompleted.
        ''' </summary>
        Public Overloads Sub Brisi_DrzavaAsync(ByVal Firma As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginBrisi_DrzavaDelegate Is Nothing) Then
                Me.onBeginBrisi_DrzavaDelegate = AddressOf Me.OnBeginBrisi_Drzava
            End If
            If (Me.onEndBrisi_DrzavaDelegate Is Nothing) Then
                Me.onEndBrisi_DrzavaDelegate = AddressOf Me.OnEndBrisi_Drzava
            End If
            If (Me.onBrisi_DrzavaCompletedDelegate Is Nothing) Then
                Me.onBrisi_DrzavaCompletedDelegate = AddressOf Me.OnBrisi_DrzavaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginBrisi_DrzavaDelegate, New Object() {Firma, ID}, Me.onEndBrisi_DrzavaDelegate, Me.onBrisi_DrzavaCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Same shape as the other Brisi_ operations, except that the second key is the String
        ''' Partner rather than an Integer ID; the channel's string reply is returned unchanged.
        ''' </summary>
        Public Function Brisi_Partneri(ByVal Firma As String, ByVal Partner As String) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Brisi_Partneri
            Return MyBase.Channel.Brisi_Partneri(Firma, Partner)
        End Function

        ''' <summary>
        ''' Starts Brisi_Partneri asynchronously; pair it with EndBrisi_Partneri.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginBrisi_Partneri(ByVal Firma As String, ByVal Partner As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginBrisi_Partneri
            Return MyBase.Channel.BeginBrisi_Partneri(Firma, Partner, callback, asyncState)
        End Function

        ''' <summary>
        ''' Waits for the channel call if needed and returns its string, rethrowing any error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndBrisi_Partneri(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndBrisi_Partneri
            Return MyBase.Channel.EndBrisi_Partneri(result)
        End Function

        ''' <summary>
        ''' Both entries in the array are strings, so no unboxing takes place; Firma is read from
        ''' index 0 and Partner from index 1.
        ''' </summary>
        Private Function OnBeginBrisi_Partneri(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0), String)
            Dim Partner As String = CType(inValues(1), String)
            Return Me.BeginBrisi_Partneri(Firma, Partner, callback, asyncState)
        End Function

        ''' <summary>
        ''' Places the single string reply at e.Results(0).
        ''' </summary>
        Private Function OnEndBrisi_Partneri(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndBrisi_Partneri(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Raises Brisi_PartneriCompleted only when subscribed.
        ''' </summary>
        Private Sub OnBrisi_PartneriCompleted(ByVal state As Object)
            If (Not (Me.Brisi_PartneriCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Brisi_PartneriCompleted(Me, New Brisi_PartneriCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Overload without user state; it forwards Nothing.
        ''' </summary>
        Public Overloads Sub Brisi_PartneriAsync(ByVal Firma As String, ByVal Partner As String)
            Me.Brisi_PartneriAsync(Firma, Partner, Nothing)
        End Sub

        ''' <summary>
        ''' Caches the adapters and boxes {Firma, Partner} in the order OnBeginBrisi_Partneri reads
        ''' it.
        ''' </summary>
        Public Overloads Sub Brisi_PartneriAsync(ByVal Firma As String, ByVal Partner As String, ByVal userState As Object)
            If (Me.onBeginBrisi_PartneriDelegate Is Nothing) Then
                Me.onBeginBrisi_PartneriDelegate = AddressOf Me.OnBeginBrisi_Partneri
            End If
            If (Me.onEndBrisi_PartneriDelegate Is Nothing) Then
                Me.onEndBrisi_PartneriDelegate = AddressOf Me.OnEndBrisi_Partneri
            End If
            If (Me.onBrisi_PartneriCompletedDelegate Is Nothing) Then
                Me.onBrisi_PartneriCompletedDelegate = AddressOf Me.OnBrisi_PartneriCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginBrisi_PartneriDelegate, New Object() {Firma, Partner}, Me.onEndBrisi_PartneriDelegate, Me.onBrisi_PartneriCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Unlike the SifReq3 operations, this one takes its parameters directly and passes
        ''' sMessage ByRef through to the channel, so the message produced by the call updates the
        ''' caller's variable in place. The return value is the service's string result.
        ''' </summary>
        Public Function Snimi_Tarife(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByRef sMessage As String) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Snimi_Tarife
            Return MyBase.Channel.Snimi_Tarife(Firma, isNew, DSS, sMessage)
        End Function

        ''' <summary>
        ''' Pairs with EndSnimi_Tarife below rather than with a channel Begin method. The sMessage
        ''' value given here only seeds the worker's call; with a delegate's BeginInvoke, the ByRef
        ''' value the call produces reaches the caller only through EndInvoke, which means through
        ''' EndSnimi_Tarife.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginSnimi_Tarife(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginSnimi_Tarife
            ' The call runs as the synchronous operation on a worker thread: Mono's channel takes the first argument
            ' of an End method as its IAsyncResult, and this End lists sMessage first.
            Return New Snimi_TarifeDelegat(AddressOf Me.Snimi_Tarife).BeginInvoke(Firma, isNew, DSS, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' Its signature matches the synchronous Snimi_Tarife, so BeginInvoke and EndInvoke on this
        ''' delegate carry the same inputs, the ByRef sMessage and the String result.
        ''' </summary>
        Private Delegate Function Snimi_TarifeDelegat(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByRef sMessage As String) As String

        ''' <summary>
        ''' Recovers the delegate that BeginSnimi_Tarife created from the remoting AsyncResult and
        ''' calls its EndInvoke. EndInvoke waits for the worker if needed, rethrows any exception
        ''' raised by Snimi_Tarife, and writes the produced message into sMessage. The IAsyncResult
        ''' must come from BeginSnimi_Tarife; any other kind fails the cast with
        ''' InvalidCastException.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndSnimi_Tarife(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndSnimi_Tarife
            Return CType(CType(result, System.Runtime.Remoting.Messaging.AsyncResult).AsyncDelegate, Snimi_TarifeDelegat).EndInvoke(sMessage, result)
        End Function

        ''' <summary>
        ''' Reads four entries, the fourth being the starting sMessage that Snimi_TarifeAsync
        ''' received by value. The local is passed into BeginSnimi_Tarife's ByRef slot, so nothing
        ''' written to it reaches the Async caller.
        ''' </summary>
        Private Function OnBeginSnimi_Tarife(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0), String)
            Dim isNew As Boolean = CType(inValues(1), Boolean)
            Dim DSS As System.Data.DataSet = CType(inValues(2), System.Data.DataSet)
            Dim sMessage As String = CType(inValues(3), String)
            Return Me.BeginSnimi_Tarife(Firma, isNew, DSS, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' The message is seeded with its type default and then filled by EndSnimi_Tarife. The
        ''' results array puts the message at 0 and the service's string at 1; for example, {"OK",
        ''' "T1"}.
        ''' </summary>
        Private Function OnEndSnimi_Tarife(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As String = Me.EndSnimi_Tarife(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function

        ''' <summary>
        ''' Raises Snimi_TarifeCompleted only when a handler is attached, passing the two-entry
        ''' results array along.
        ''' </summary>
        Private Sub OnSnimi_TarifeCompleted(ByVal state As Object)
            If (Not (Me.Snimi_TarifeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Snimi_TarifeCompleted(Me, New Snimi_TarifeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Unlike Snimi_Tarife, this form takes sMessage by value, because the produced message
        ''' comes back in the completed event's results and not through the argument.
        ''' </summary>
        Public Overloads Sub Snimi_TarifeAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal sMessage As String)
            Me.Snimi_TarifeAsync(Firma, isNew, DSS, sMessage, Nothing)
        End Sub

        ''' <summary>
        ''' Caches the adapters on first use and boxes {Firma, isNew, DSS, sMessage} in the order
        ''' OnBeginSnimi_Tarife unpacks it. Completion goes through the delegate worker thread and
        ''' then InvokeAsync's posting to the captured context.
        ''' </summary>
        Public Overloads Sub Snimi_TarifeAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginSnimi_TarifeDelegate Is Nothing) Then
                Me.onBeginSnimi_TarifeDelegate = AddressOf Me.OnBeginSnimi_Tarife
            End If
            If (Me.onEndSnimi_TarifeDelegate Is Nothing) Then
                Me.onEndSnimi_TarifeDelegate = AddressOf Me.OnEndSnimi_Tarife
            End If
            If (Me.onSnimi_TarifeCompletedDelegate Is Nothing) Then
                Me.onSnimi_TarifeCompletedDelegate = AddressOf Me.OnSnimi_TarifeCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSnimi_TarifeDelegate, New Object() {Firma, isNew, DSS, sMessage}, Me.onEndSnimi_TarifeDelegate, Me.onSnimi_TarifeCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Here ID is a String, unlike the Integer IDs of Brisi_Kanton and Brisi_Drzava; it is
        ''' forwarded unchanged together with Firma.
        ''' </summary>
        Public Function Brisi_Tarife(ByVal Firma As String, ByVal ID As String) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Brisi_Tarife
            Return MyBase.Channel.Brisi_Tarife(Firma, ID)
        End Function

        ''' <summary>
        ''' Starts Brisi_Tarife on the channel's asynchronous path; pair it with EndBrisi_Tarife.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginBrisi_Tarife(ByVal Firma As String, ByVal ID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginBrisi_Tarife
            Return MyBase.Channel.BeginBrisi_Tarife(Firma, ID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Waits for the channel call if necessary and returns its string, rethrowing any error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndBrisi_Tarife(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndBrisi_Tarife
            Return MyBase.Channel.EndBrisi_Tarife(result)
        End Function

        ''' <summary>
        ''' Both array entries are strings: Firma at index 0 and ID at index 1.
        ''' </summary>
        Private Function OnBeginBrisi_Tarife(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0), String)
            Dim ID As String = CType(inValues(1), String)
            Return Me.BeginBrisi_Tarife(Firma, ID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Places the string reply at e.Results(0).
        ''' </summary>
        Private Function OnEndBrisi_Tarife(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndBrisi_Tarife(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Converts the generic completion args into Brisi_TarifeCompletedEventArgs when
        ''' subscribed.
        ''' </summary>
        Private Sub OnBrisi_TarifeCompleted(ByVal state As Object)
            If (Not (Me.Brisi_TarifeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Brisi_TarifeCompleted(Me, New Brisi_TarifeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Overload without user state; it forwards Nothing.
        ''' </summary>
        Public Overloads Sub Brisi_TarifeAsync(ByVal Firma As String, ByVal ID As String)
            Me.Brisi_TarifeAsync(Firma, ID, Nothing)
        End Sub

        ''' <summary>
        ''' Caches the adapters and sends {Firma, ID} through InvokeAsync; the result arrives
        ''' through Brisi_TarifeCompleted.
        ''' </summary>
        Public Overloads Sub Brisi_TarifeAsync(ByVal Firma As String, ByVal ID As String, ByVal userState As Object)
            If (Me.onBeginBrisi_TarifeDelegate Is Nothing) Then
                Me.onBeginBrisi_TarifeDelegate = AddressOf Me.OnBeginBrisi_Tarife
            End If
            If (Me.onEndBrisi_TarifeDelegate Is Nothing) Then
                Me.onEndBrisi_TarifeDelegate = AddressOf Me.OnEndBrisi_Tarife
            End If
            If (Me.onBrisi_TarifeCompletedDelegate Is Nothing) Then
                Me.onBrisi_TarifeCompletedDelegate = AddressOf Me.OnBrisi_TarifeCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginBrisi_TarifeDelegate, New Object() {Firma, ID}, Me.onEndBrisi_TarifeDelegate, Me.onBrisi_TarifeCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Sends the same SifReq3 request as Snimi_Kanton and Snimi_Drzava but receives a
        ''' SifResp3Str, returned here as received from the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function Snimi_CarinskeTarife(ByVal request As LineWin.CloudSifrarnici.SifReq3) As LineWin.CloudSifrarnici.SifResp3Str Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Snimi_CarinskeTarife
            Return MyBase.Channel.Snimi_CarinskeTarife(request)
        End Function

        ''' <summary>
        ''' Flattens the call: the inputs go into a fresh SifReq3, and from the SifResp3Str only
        ''' sMessage and noviString are read. With a reply of noviString "A1" and sMessage "OK", it
        ''' returns "A1" and sets sMessage to "OK"; there is no tmpID out parameter.
        ''' </summary>
        Public Function Snimi_CarinskeTarife(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As String
            Dim inValue As LineWin.CloudSifrarnici.SifReq3 = New LineWin.CloudSifrarnici.SifReq3()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.DSS = DSS
            Dim retVal As LineWin.CloudSifrarnici.SifResp3Str = CType(Me, LineWin.CloudSifrarnici.ICloudSifrarnici).Snimi_CarinskeTarife(inValue)
            sMessage = retVal.sMessage
            Return retVal.noviString
        End Function

        ''' <summary>
        ''' Starts the message-contract call on the channel's asynchronous path; pair it with
        ''' EndSnimi_CarinskeTarife.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginSnimi_CarinskeTarife(ByVal request As LineWin.CloudSifrarnici.SifReq3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginSnimi_CarinskeTarife
            Return MyBase.Channel.BeginSnimi_CarinskeTarife(request, callback, asyncState)
        End Function

        ''' <summary>
        ''' Builds the same SifReq3 as the synchronous overload and starts the call without waiting
        ''' for the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginSnimi_CarinskeTarife(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudSifrarnici.SifReq3 = New LineWin.CloudSifrarnici.SifReq3()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.DSS = DSS
            Return CType(Me, LineWin.CloudSifrarnici.ICloudSifrarnici).BeginSnimi_CarinskeTarife(inValue, callback, asyncState)
        End Function

        ''' <summary>
        ''' Waits for the channel call if needed, rethrows any error, and returns the SifResp3Str
        ''' whole; the caller reads sMessage and noviString from it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndSnimi_CarinskeTarife(ByVal result As System.IAsyncResult) As LineWin.CloudSifrarnici.SifResp3Str Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndSnimi_CarinskeTarife
            Return MyBase.Channel.EndSnimi_CarinskeTarife(result)
        End Function

    End Class

End Namespace
