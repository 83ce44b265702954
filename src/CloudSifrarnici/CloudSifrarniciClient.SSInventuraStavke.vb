' Forwards service operations from the ICloudSifrarnici contract to the WCF channel held by
' ClientBase. Five of them (SS_INV_DeleteZag, SS_INV_DeleteSta, SS_INV_SaveSta,
' Partneri_ImportExcel, Snimi_MojaFirma) come in three forms: a blocking call, a Begin/End pair,
' and an event-based ...Async call. The event-based path runs through ClientBase.InvokeAsync in a
' fixed order. First an OnBegin helper unpacks the argument array and calls Begin. Then an OnEnd
' helper turns the End result into an Object array. Last, an On...Completed helper raises the
' typed Completed event. The begin, end and completion delegates live in fields that are filled on
' first use and reused after that.
Option Strict On
Option Explicit On


Namespace CloudSifrarnici
    
    Partial Public Class CloudSifrarniciClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici)
        Implements LineWin.CloudSifrarnici.ICloudSifrarnici
        
        ''' <summary>
        ''' Begin delegate for the event-based SS_INV_KreirajSveStavkeZaInventuru call. It stays
        ''' Nothing until the first ...Async call assigns it, and every later call on this client
        ''' instance reuses it. The other fields below pair up the same way, one begin and one end
        ''' delegate per operation.
        ''' </summary>
        Private onBeginSS_INV_KreirajSveStavkeZaInventuruDelegate As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).BeginOperationDelegate
        
        ''' <summary>
        ''' InvokeAsync hands this delegate the IAsyncResult, and the Object array it returns
        ''' becomes the Results of the completed-event args.
        ''' </summary>
        Private onEndSS_INV_KreirajSveStavkeZaInventuruDelegate As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).EndOperationDelegate
        
        Private onBeginSS_INV_DeleteZagDelegate As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).BeginOperationDelegate
        
        Private onEndSS_INV_DeleteZagDelegate As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).EndOperationDelegate
        
        Private onBeginSS_INV_DeleteStaDelegate As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).BeginOperationDelegate
        
        Private onEndSS_INV_DeleteStaDelegate As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).EndOperationDelegate
        
        Private onBeginSS_INV_SaveStaDelegate As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).BeginOperationDelegate
        
        Private onEndSS_INV_SaveStaDelegate As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).EndOperationDelegate
        
        Private onBeginPartneri_ImportExcelDelegate As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).BeginOperationDelegate
        
        Private onEndPartneri_ImportExcelDelegate As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).EndOperationDelegate
        
        Private onBeginSnimi_MojaFirmaDelegate As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).BeginOperationDelegate
        
        Private onEndSnimi_MojaFirmaDelegate As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).EndOperationDelegate
        
        ''' <summary>
        ''' Runs when the asynchronous call completes. The ByRef sMessage is the operation's only
        ''' output, so the returned array has exactly one element: whatever text the service puts in
        ''' sMessage ends up as Results(0).
        ''' </summary>
        Private Function OnEndSS_INV_KreirajSveStavkeZaInventuru(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization(Of String) yields Nothing. The local only needs a
            ' value before it is passed ByRef; End then fills it from the reply.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            ' If the call failed, End rethrows here. InvokeAsync catches that exception and passes
            ' it to the completion callback as e.Error instead of producing Results.
            Me.EndSS_INV_KreirajSveStavkeZaInventuru(sMessage, result)
            Return New Object() {sMessage}
        End Function
        
        ''' <summary>
        ''' ClientBase posts the InvokeAsyncCompletedEventArgs through the synchronization context
        ''' captured when the call started. In a UI application, handlers therefore run on the
        ''' thread that began the call.
        ''' </summary>
        Private Sub OnSS_INV_KreirajSveStavkeZaInventuruCompleted(ByVal state As Object)
            ' SS_INV_KreirajSveStavkeZaInventuruCompletedEvent is the hidden field VB generates
            ' for the event. With no subscribers it is Nothing, and the reply is dropped without
            ' building event args.
            If (Not (Me.SS_INV_KreirajSveStavkeZaInventuruCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                ' Copies Results, Error, Cancelled and UserState into the operation's own args
                ' type. When Error is set, Results carries no reply, so handlers need to look at
                ' Error first.
                RaiseEvent SS_INV_KreirajSveStavkeZaInventuruCompleted(Me, New LineWin.CloudSifrarnici.SS_INV_KreirajSveStavkeZaInventuruCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SS_INV_KreirajSveStavkeZaInventuruAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Datum As Date, ByVal sMessage As String)
            ' Passes Nothing as userState, so a handler cannot tell several overlapping calls
            ' apart by e.UserState.
            Me.SS_INV_KreirajSveStavkeZaInventuruAsync(FirmaID, ZagID, Datum, sMessage, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SS_INV_KreirajSveStavkeZaInventuruAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Datum As Date, ByVal sMessage As String, ByVal userState As Object)
            ' Each of the three delegates is created only when its field is still Nothing, so each
            ' assignment happens once per client instance.
            If (Me.onBeginSS_INV_KreirajSveStavkeZaInventuruDelegate Is Nothing) Then
                Me.onBeginSS_INV_KreirajSveStavkeZaInventuruDelegate = AddressOf Me.OnBeginSS_INV_KreirajSveStavkeZaInventuru
            End If
            If (Me.onEndSS_INV_KreirajSveStavkeZaInventuruDelegate Is Nothing) Then
                Me.onEndSS_INV_KreirajSveStavkeZaInventuruDelegate = AddressOf Me.OnEndSS_INV_KreirajSveStavkeZaInventuru
            End If
            ' The completion delegate is the callback ClientBase invokes with the finished
            ' InvokeAsyncCompletedEventArgs as its state argument.
            If (Me.onSS_INV_KreirajSveStavkeZaInventuruCompletedDelegate Is Nothing) Then
                Me.onSS_INV_KreirajSveStavkeZaInventuruCompletedDelegate = AddressOf Me.OnSS_INV_KreirajSveStavkeZaInventuruCompleted
            End If
            ' The begin delegate receives this array as inValues. Its order (FirmaID, ZagID,
            ' Datum, sMessage) must match the indexes the begin helper reads. sMessage travels
            ' here only as an input value; the reply's message comes back through the end
            ' delegate.
            MyBase.InvokeAsync(Me.onBeginSS_INV_KreirajSveStavkeZaInventuruDelegate, New Object() {FirmaID, ZagID, Datum, sMessage}, Me.onEndSS_INV_KreirajSveStavkeZaInventuruDelegate, Me.onSS_INV_KreirajSveStavkeZaInventuruCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Sub SS_INV_DeleteZag(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String) Implements LineWin.CloudSifrarnici.ICloudSifrarnici.SS_INV_DeleteZag
            ' Blocks until the service replies. Because sMessage is ByRef, the caller's variable
            ' receives the message text from the reply. A failed call surfaces as an exception
            ' thrown by the channel.
            MyBase.Channel.SS_INV_DeleteZag(FirmaID, ZagID, sMessage)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSS_INV_DeleteZag(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginSS_INV_DeleteZag
            ' Starts the call and returns at once. sMessage is only read here; the reply's message
            ' is fetched later through EndSS_INV_DeleteZag. callback fires on completion, and
            ' asyncState rides on the returned IAsyncResult.
            Return MyBase.Channel.BeginSS_INV_DeleteZag(FirmaID, ZagID, sMessage, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndSS_INV_DeleteZag(ByRef sMessage As String, ByVal result As System.IAsyncResult) Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndSS_INV_DeleteZag
            ' Must receive the IAsyncResult from the matching BeginSS_INV_DeleteZag. It waits if
            ' the call has not finished yet, writes the reply's message into sMessage, and
            ' rethrows any failure.
            MyBase.Channel.EndSS_INV_DeleteZag(sMessage, result)
        End Sub
        
        ''' <summary>
        ''' Unpacks by position the array built in SS_INV_DeleteZagAsync: index 0 is FirmaID, 1 is
        ''' ZagID, 2 is sMessage. Option Strict makes these explicit CType casts necessary, and a
        ''' reordered array would make them fail or swap values.
        ''' </summary>
        Private Function OnBeginSS_INV_DeleteZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            ' Copying into a local means the ByRef parameter of BeginSS_INV_DeleteZag can never
            ' write back into inValues. The message reaches the caller only through
            ' OnEndSS_INV_DeleteZag.
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginSS_INV_DeleteZag(FirmaID, ZagID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the End call so its single output becomes the one-element Results array
        ''' {sMessage}.
        ''' </summary>
        Private Function OnEndSS_INV_DeleteZag(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Me.EndSS_INV_DeleteZag(sMessage, result)
            Return New Object() {sMessage}
        End Function
        
        Private Sub OnSS_INV_DeleteZagCompleted(ByVal state As Object)
            ' With no subscribers, neither the cast of state nor the event args are needed, so
            ' both are skipped.
            If (Not (Me.SS_INV_DeleteZagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent SS_INV_DeleteZagCompleted(Me, New LineWin.CloudSifrarnici.SS_INV_DeleteZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SS_INV_DeleteZagAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal sMessage As String)
            ' Convenience overload that passes Nothing as userState.
            Me.SS_INV_DeleteZagAsync(FirmaID, ZagID, sMessage, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SS_INV_DeleteZagAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginSS_INV_DeleteZagDelegate Is Nothing) Then
                Me.onBeginSS_INV_DeleteZagDelegate = AddressOf Me.OnBeginSS_INV_DeleteZag
            End If
            If (Me.onEndSS_INV_DeleteZagDelegate Is Nothing) Then
                Me.onEndSS_INV_DeleteZagDelegate = AddressOf Me.OnEndSS_INV_DeleteZag
            End If
            If (Me.onSS_INV_DeleteZagCompletedDelegate Is Nothing) Then
                Me.onSS_INV_DeleteZagCompletedDelegate = AddressOf Me.OnSS_INV_DeleteZagCompleted
            End If
            ' Packs FirmaID, ZagID and sMessage in the order OnBeginSS_INV_DeleteZag reads them.
            ' userState is handed back unchanged as e.UserState.
            MyBase.InvokeAsync(Me.onBeginSS_INV_DeleteZagDelegate, New Object() {FirmaID, ZagID, sMessage}, Me.onEndSS_INV_DeleteZagDelegate, Me.onSS_INV_DeleteZagCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Sub SS_INV_DeleteSta(ByVal FirmaID As String, ByVal StaID As Integer, ByRef sMessage As String) Implements LineWin.CloudSifrarnici.ICloudSifrarnici.SS_INV_DeleteSta
            ' Same shape as SS_INV_DeleteZag but keyed by StaID. The ByRef sMessage receives the
            ' text from the reply.
            MyBase.Channel.SS_INV_DeleteSta(FirmaID, StaID, sMessage)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSS_INV_DeleteSta(ByVal FirmaID As String, ByVal StaID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginSS_INV_DeleteSta
            ' sMessage is sent as input only; the reply's message is read by EndSS_INV_DeleteSta.
            Return MyBase.Channel.BeginSS_INV_DeleteSta(FirmaID, StaID, sMessage, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndSS_INV_DeleteSta(ByRef sMessage As String, ByVal result As System.IAsyncResult) Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndSS_INV_DeleteSta
            ' Fills sMessage from the finished call, or rethrows the failure it recorded.
            MyBase.Channel.EndSS_INV_DeleteSta(sMessage, result)
        End Sub
        
        ''' <summary>
        ''' Reads positions 0 to 2 as FirmaID, StaID and sMessage, matching the array built in
        ''' SS_INV_DeleteStaAsync.
        ''' </summary>
        Private Function OnBeginSS_INV_DeleteSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim StaID As Integer = CType(inValues(1),Integer)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginSS_INV_DeleteSta(FirmaID, StaID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The operation has no return value, so Results holds only the message: {sMessage}.
        ''' </summary>
        Private Function OnEndSS_INV_DeleteSta(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Me.EndSS_INV_DeleteSta(sMessage, result)
            Return New Object() {sMessage}
        End Function
        
        ''' <summary>
        ''' Builds the typed args only when at least one handler is attached.
        ''' </summary>
        Private Sub OnSS_INV_DeleteStaCompleted(ByVal state As Object)
            If (Not (Me.SS_INV_DeleteStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent SS_INV_DeleteStaCompleted(Me, New LineWin.CloudSifrarnici.SS_INV_DeleteStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SS_INV_DeleteStaAsync(ByVal FirmaID As String, ByVal StaID As Integer, ByVal sMessage As String)
            ' Passes Nothing as userState, so e.UserState will be Nothing in the handler.
            Me.SS_INV_DeleteStaAsync(FirmaID, StaID, sMessage, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SS_INV_DeleteStaAsync(ByVal FirmaID As String, ByVal StaID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginSS_INV_DeleteStaDelegate Is Nothing) Then
                Me.onBeginSS_INV_DeleteStaDelegate = AddressOf Me.OnBeginSS_INV_DeleteSta
            End If
            If (Me.onEndSS_INV_DeleteStaDelegate Is Nothing) Then
                Me.onEndSS_INV_DeleteStaDelegate = AddressOf Me.OnEndSS_INV_DeleteSta
            End If
            If (Me.onSS_INV_DeleteStaCompletedDelegate Is Nothing) Then
                Me.onSS_INV_DeleteStaCompletedDelegate = AddressOf Me.OnSS_INV_DeleteStaCompleted
            End If
            ' The array order here is what OnBeginSS_INV_DeleteSta indexes. Adding a parameter
            ' means changing both places together.
            MyBase.InvokeAsync(Me.onBeginSS_INV_DeleteStaDelegate, New Object() {FirmaID, StaID, sMessage}, Me.onEndSS_INV_DeleteStaDelegate, Me.onSS_INV_DeleteStaCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function SS_INV_SaveSta(ByVal FirmaID As String, ByVal StaID_Minus1New As Integer, ByVal ZagID As Integer, ByVal Sifra As String, ByVal Status As Short, ByVal Napomena As String, ByVal ObrJed As String, ByVal Rashod As Short, ByVal sMessage As String) As Integer Implements LineWin.CloudSifrarnici.ICloudSifrarnici.SS_INV_SaveSta
            ' Unlike the two delete operations, sMessage is ByVal here, so nothing flows back into
            ' the caller's variable. The only output is the Integer the service returns.
            Return MyBase.Channel.SS_INV_SaveSta(FirmaID, StaID_Minus1New, ZagID, Sifra, Status, Napomena, ObrJed, Rashod, sMessage)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSS_INV_SaveSta(ByVal FirmaID As String, ByVal StaID_Minus1New As Integer, ByVal ZagID As Integer, ByVal Sifra As String, ByVal Status As Short, ByVal Napomena As String, ByVal ObrJed As String, ByVal Rashod As Short, ByVal sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginSS_INV_SaveSta
            ' Takes nine operation values plus callback and asyncState. The Integer result is
            ' available only from EndSS_INV_SaveSta.
            Return MyBase.Channel.BeginSS_INV_SaveSta(FirmaID, StaID_Minus1New, ZagID, Sifra, Status, Napomena, ObrJed, Rashod, sMessage, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSS_INV_SaveSta(ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndSS_INV_SaveSta
            ' Returns the Integer from the reply, or rethrows if the call failed.
            Return MyBase.Channel.EndSS_INV_SaveSta(result)
        End Function
        
        ''' <summary>
        ''' Positions 0 to 8 must follow the array in SS_INV_SaveStaAsync: FirmaID, StaID_Minus1New,
        ''' ZagID, Sifra, Status, Napomena, ObrJed, Rashod, sMessage. Status and Rashod arrive boxed
        ''' as Short because the Async signature declares them Short, so CType simply unboxes them.
        ''' </summary>
        Private Function OnBeginSS_INV_SaveSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim StaID_Minus1New As Integer = CType(inValues(1),Integer)
            Dim ZagID As Integer = CType(inValues(2),Integer)
            Dim Sifra As String = CType(inValues(3),String)
            Dim Status As Short = CType(inValues(4),Short)
            Dim Napomena As String = CType(inValues(5),String)
            Dim ObrJed As String = CType(inValues(6),String)
            Dim Rashod As Short = CType(inValues(7),Short)
            ' sMessage is read back from the array only to be sent. No later step returns it.
            Dim sMessage As String = CType(inValues(8),String)
            Return Me.BeginSS_INV_SaveSta(FirmaID, StaID_Minus1New, ZagID, Sifra, Status, Napomena, ObrJed, Rashod, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Results holds just the return value: a reply of 17, for example, becomes Results(0) = 17
        ''' as a boxed Integer. sMessage is not part of the results.
        ''' </summary>
        Private Function OnEndSS_INV_SaveSta(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Integer = Me.EndSS_INV_SaveSta(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises SS_INV_SaveStaCompleted only when the event has subscribers.
        ''' </summary>
        Private Sub OnSS_INV_SaveStaCompleted(ByVal state As Object)
            If (Not (Me.SS_INV_SaveStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent SS_INV_SaveStaCompleted(Me, New LineWin.CloudSifrarnici.SS_INV_SaveStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SS_INV_SaveStaAsync(ByVal FirmaID As String, ByVal StaID_Minus1New As Integer, ByVal ZagID As Integer, ByVal Sifra As String, ByVal Status As Short, ByVal Napomena As String, ByVal ObrJed As String, ByVal Rashod As Short, ByVal sMessage As String)
            ' Forwards all nine values with Nothing as userState.
            Me.SS_INV_SaveStaAsync(FirmaID, StaID_Minus1New, ZagID, Sifra, Status, Napomena, ObrJed, Rashod, sMessage, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SS_INV_SaveStaAsync(ByVal FirmaID As String, ByVal StaID_Minus1New As Integer, ByVal ZagID As Integer, ByVal Sifra As String, ByVal Status As Short, ByVal Napomena As String, ByVal ObrJed As String, ByVal Rashod As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginSS_INV_SaveStaDelegate Is Nothing) Then
                Me.onBeginSS_INV_SaveStaDelegate = AddressOf Me.OnBeginSS_INV_SaveSta
            End If
            If (Me.onEndSS_INV_SaveStaDelegate Is Nothing) Then
                Me.onEndSS_INV_SaveStaDelegate = AddressOf Me.OnEndSS_INV_SaveSta
            End If
            If (Me.onSS_INV_SaveStaCompletedDelegate Is Nothing) Then
                Me.onSS_INV_SaveStaCompletedDelegate = AddressOf Me.OnSS_INV_SaveStaCompleted
            End If
            ' OnBeginSS_INV_SaveSta reads this array by index, so its order and length must stay
            ' in step with that helper.
            MyBase.InvokeAsync(Me.onBeginSS_INV_SaveStaDelegate, New Object() {FirmaID, StaID_Minus1New, ZagID, Sifra, Status, Napomena, ObrJed, Rashod, sMessage}, Me.onEndSS_INV_SaveStaDelegate, Me.onSS_INV_SaveStaCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function Partneri_ImportExcel(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Partneri_ImportExcel
            ' Sends FirmaID and the whole DataSet in one request and returns the service's String
            ' reply unchanged.
            Return MyBase.Channel.Partneri_ImportExcel(FirmaID, DS)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPartneri_ImportExcel(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginPartneri_ImportExcel
            ' Starts the import without blocking; the String reply is read by
            ' EndPartneri_ImportExcel.
            Return MyBase.Channel.BeginPartneri_ImportExcel(FirmaID, DS, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPartneri_ImportExcel(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndPartneri_ImportExcel
            ' Returns the String reply, or rethrows the failure recorded on result.
            Return MyBase.Channel.EndPartneri_ImportExcel(result)
        End Function
        
        ''' <summary>
        ''' inValues(0) is FirmaID and inValues(1) is the DataSet. CType passes Nothing through
        ''' unchanged if the caller supplied no DataSet.
        ''' </summary>
        Private Function OnBeginPartneri_ImportExcel(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim DS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Return Me.BeginPartneri_ImportExcel(FirmaID, DS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The String reply becomes Results(0).
        ''' </summary>
        Private Function OnEndPartneri_ImportExcel(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndPartneri_ImportExcel(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Partneri_ImportExcelCompleted only when handlers are attached.
        ''' </summary>
        Private Sub OnPartneri_ImportExcelCompleted(ByVal state As Object)
            If (Not (Me.Partneri_ImportExcelCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Partneri_ImportExcelCompleted(Me, New LineWin.CloudSifrarnici.Partneri_ImportExcelCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Partneri_ImportExcelAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet)
            ' Passes Nothing as userState.
            Me.Partneri_ImportExcelAsync(FirmaID, DS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Partneri_ImportExcelAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginPartneri_ImportExcelDelegate Is Nothing) Then
                Me.onBeginPartneri_ImportExcelDelegate = AddressOf Me.OnBeginPartneri_ImportExcel
            End If
            If (Me.onEndPartneri_ImportExcelDelegate Is Nothing) Then
                Me.onEndPartneri_ImportExcelDelegate = AddressOf Me.OnEndPartneri_ImportExcel
            End If
            If (Me.onPartneri_ImportExcelCompletedDelegate Is Nothing) Then
                Me.onPartneri_ImportExcelCompletedDelegate = AddressOf Me.OnPartneri_ImportExcelCompleted
            End If
            ' The array holds FirmaID and a reference to the caller's DataSet, in the order
            ' OnBeginPartneri_ImportExcel reads them.
            MyBase.InvokeAsync(Me.onBeginPartneri_ImportExcelDelegate, New Object() {FirmaID, DS}, Me.onEndPartneri_ImportExcelDelegate, Me.onPartneri_ImportExcelCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function Snimi_MojaFirma(ByVal Firma As String, ByVal cFirma As LineWin.CloudSifrarnici.classMojaFirma) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Snimi_MojaFirma
            ' Sends the Firma string and a classMojaFirma object, then returns the String the
            ' service replies with.
            Return MyBase.Channel.Snimi_MojaFirma(Firma, cFirma)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimi_MojaFirma(ByVal Firma As String, ByVal cFirma As LineWin.CloudSifrarnici.classMojaFirma, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginSnimi_MojaFirma
            ' Starts the save without blocking; the String reply is read by EndSnimi_MojaFirma.
            Return MyBase.Channel.BeginSnimi_MojaFirma(Firma, cFirma, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimi_MojaFirma(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndSnimi_MojaFirma
            ' Returns the reply string, or rethrows the failure recorded for this call.
            Return MyBase.Channel.EndSnimi_MojaFirma(result)
        End Function
        
        ''' <summary>
        ''' Position 0 is Firma and position 1 is cFirma, matching the array built in
        ''' Snimi_MojaFirmaAsync.
        ''' </summary>
        Private Function OnBeginSnimi_MojaFirma(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim cFirma As LineWin.CloudSifrarnici.classMojaFirma = CType(inValues(1),LineWin.CloudSifrarnici.classMojaFirma)
            Return Me.BeginSnimi_MojaFirma(Firma, cFirma, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The String reply becomes the single element of Results.
        ''' </summary>
        Private Function OnEndSnimi_MojaFirma(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndSnimi_MojaFirma(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Snimi_MojaFirmaCompleted only when subscribers exist; otherwise the reply is
        ''' discarded.
        ''' </summary>
        Private Sub OnSnimi_MojaFirmaCompleted(ByVal state As Object)
            If (Not (Me.Snimi_MojaFirmaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Snimi_MojaFirmaCompleted(Me, New LineWin.CloudSifrarnici.Snimi_MojaFirmaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Snimi_MojaFirmaAsync(ByVal Firma As String, ByVal cFirma As LineWin.CloudSifrarnici.classMojaFirma)
            ' Passes Nothing as userState.
            Me.Snimi_MojaFirmaAsync(Firma, cFirma, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Snimi_MojaFirmaAsync(ByVal Firma As String, ByVal cFirma As LineWin.CloudSifrarnici.classMojaFirma, ByVal userState As Object)
            If (Me.onBeginSnimi_MojaFirmaDelegate Is Nothing) Then
                Me.onBeginSnimi_MojaFirmaDelegate = AddressOf Me.OnBeginSnimi_MojaFirma
            End If
            If (Me.onEndSnimi_MojaFirmaDelegate Is Nothing) Then
                Me.onEndSnimi_MojaFirmaDelegate = AddressOf Me.OnEndSnimi_MojaFirma
            End If
            If (Me.onSnimi_MojaFirmaCompletedDelegate Is Nothing) Then
                Me.onSnimi_MojaFirmaCompletedDelegate = AddressOf Me.OnSnimi_MojaFirmaCompleted
            End If
            ' Packs Firma and cFirma for OnBeginSnimi_MojaFirma, and wires the cached end and
            ' completion delegates into InvokeAsync.
            MyBase.InvokeAsync(Me.onBeginSnimi_MojaFirmaDelegate, New Object() {Firma, cFirma}, Me.onEndSnimi_MojaFirmaDelegate, Me.onSnimi_MojaFirmaCompletedDelegate, userState)
        End Sub
        
    End Class
End Namespace
