' Sends a set of service operations through the WCF channel of this client class. Each operation
' comes in up to three forms: a blocking call, a Begin/End pair, and an event-based Async method.
' In the event form, the Async method packs its arguments into an object array and passes three
' delegates to ClientBase.InvokeAsync. OnBegin unpacks that array by position and calls Begin, and
' OnEnd calls End with the same IAsyncResult and wraps the reply in a one-element array.
' OnCompleted then turns the base event args into the operation's typed completed event. The
' delegates are kept in fields of the client instance and are reused by every Async call of that
' operation.
Namespace CloudAlati

    Partial Public Class CloudAlatiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati)
        Implements LineWin.CloudAlati.ICloudAlati
        
        ''' <summary>
        ''' The Begin/End pair is the asynchronous pattern that InvokeAsync drives. EditorBrowsable
        ''' Advanced hides it from IntelliSense under default settings, which points callers to the
        ''' Async method and its completion event.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginServis_Storno_Avansne_Fakture_Kreiraj_FU(ByVal FirmaID As String, ByVal Datum As Date, ByVal NizZagsova As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginServis_Storno_Avansne_Fakture_Kreiraj_FU
            ' Returns as soon as the request is handed to the channel, and End picks up the reply
            ' later. The callback runs when the operation finishes, possibly on a thread other
            ' than the caller's. Code in it therefore must not touch Windows Forms controls
            ' directly, unlike a handler of the Async method's completed event.
            Return MyBase.Channel.BeginServis_Storno_Avansne_Fakture_Kreiraj_FU(FirmaID, Datum, NizZagsova, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Callers of the Async method never call this themselves.
        ''' OnEndServis_Storno_Avansne_Fakture_Kreiraj_FU calls it with the IAsyncResult that
        ''' InvokeAsync received from Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndServis_Storno_Avansne_Fakture_Kreiraj_FU(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndServis_Storno_Avansne_Fakture_Kreiraj_FU
            ' A service fault or communication error for the asynchronous call is thrown here, not
            ' from Begin. Each Begin needs exactly one End with the same IAsyncResult to get the
            ' result or the error.
            Return MyBase.Channel.EndServis_Storno_Avansne_Fakture_Kreiraj_FU(result)
        End Function
        
        ''' <summary>
        ''' inValues is the array built in the Async method, and the positions read here must match
        ''' its order: FirmaID at 0, Datum at 1, NizZagsova at 2. Datum arrives boxed, and CType
        ''' unboxes it; a value of another type at that position throws InvalidCastException on the
        ''' worker path, not at the call site.
        ''' </summary>
        Private Function OnBeginServis_Storno_Avansne_Fakture_Kreiraj_FU(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' CType from Object to String goes through the Visual Basic runtime conversion, and
            ' Nothing stays Nothing. The element is a String here because the Async method builds
            ' the array from its typed String parameter.
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Datum As Date = CType(inValues(1),Date)
            Dim NizZagsova As String = CType(inValues(2),String)
            ' InvokeAsync supplies the callback and asyncState here from its own bookkeeping, not
            ' from the caller. The IAsyncResult's AsyncState is therefore not the caller's
            ' userState, which reaches the handler through e.UserState instead. Calling the public
            ' Begin rather than the channel keeps both entry points on one path.
            Return Me.BeginServis_Storno_Avansne_Fakture_Kreiraj_FU(FirmaID, Datum, NizZagsova, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The completion event args are built from this Results array, so the return value travels
        ''' as its only element.
        ''' </summary>
        Private Function OnEndServis_Storno_Avansne_Fakture_Kreiraj_FU(ByVal result As System.IAsyncResult) As Object()
            ' If End throws, for example on a service fault, a timeout or a lost connection, the
            ' exception leaves this delegate. InvokeAsync catches it and hands it to the
            ' completion callback as e.Error, so it is not thrown on the thread that started the
            ' call.
            Dim retVal As String = Me.EndServis_Storno_Avansne_Fakture_Kreiraj_FU(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' InvokeAsync posts this callback through the synchronization context captured when the
        ''' Async method was called. A call started on the Windows Forms UI thread therefore raises
        ''' the event on that thread, and handlers may update controls directly.
        ''' </summary>
        Private Sub OnServis_Storno_Avansne_Fakture_Kreiraj_FUCompleted(ByVal state As Object)
            ' With no handler attached, the outcome is dropped without notice, including any error
            ' in e.Error.
            If (Not (Me.Servis_Storno_Avansne_Fakture_Kreiraj_FUCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes its own InvokeAsyncCompletedEventArgs as the state object, so
                ' this cast matches what it posts. The four values read from it are carried over
                ' into the operation's typed args.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                ' Results is the array that OnEnd built, with the returned string at index 0. When
                ' End failed, e.Error carries the exception instead, and there is no array from
                ' OnEnd to hand on.
                RaiseEvent Servis_Storno_Avansne_Fakture_Kreiraj_FUCompleted(Me, New Servis_Storno_Avansne_Fakture_Kreiraj_FUCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' userState is passed as Nothing, so the completion event carries no UserState.
        ''' Overlapping calls on the same client cannot then be told apart in the handler.
        ''' </summary>
        Public Sub Servis_Storno_Avansne_Fakture_Kreiraj_FUAsync(ByVal FirmaID As String, ByVal Datum As Date, ByVal NizZagsova As String)
            Me.Servis_Storno_Avansne_Fakture_Kreiraj_FUAsync(FirmaID, Datum, NizZagsova, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns once the operation has started, before any reply arrives. The outcome, including
        ''' any error, is seen only in the completed event. Giving each call its own userState
        ''' object brings that object back as e.UserState, which lets one handler match each result
        ''' to the call that started it.
        ''' </summary>
        Public Sub Servis_Storno_Avansne_Fakture_Kreiraj_FUAsync(ByVal FirmaID As String, ByVal Datum As Date, ByVal NizZagsova As String, ByVal userState As Object)
            ' The three delegates are created on the first asynchronous call and kept on this
            ' client instance, so later calls reuse them instead of allocating new ones.
            If (Me.onBeginServis_Storno_Avansne_Fakture_Kreiraj_FUDelegate Is Nothing) Then
                Me.onBeginServis_Storno_Avansne_Fakture_Kreiraj_FUDelegate = AddressOf Me.OnBeginServis_Storno_Avansne_Fakture_Kreiraj_FU
            End If
            If (Me.onEndServis_Storno_Avansne_Fakture_Kreiraj_FUDelegate Is Nothing) Then
                Me.onEndServis_Storno_Avansne_Fakture_Kreiraj_FUDelegate = AddressOf Me.OnEndServis_Storno_Avansne_Fakture_Kreiraj_FU
            End If
            ' InvokeAsync posts this delegate to the captured synchronization context. The Begin
            ' and End delegates are not posted and run wherever InvokeAsync calls them.
            If (Me.onServis_Storno_Avansne_Fakture_Kreiraj_FUCompletedDelegate Is Nothing) Then
                Me.onServis_Storno_Avansne_Fakture_Kreiraj_FUCompletedDelegate = AddressOf Me.OnServis_Storno_Avansne_Fakture_Kreiraj_FUCompleted
            End If
            ' This array is the only carrier of the arguments into OnBegin, so its order is a
            ' contract with the indexes read there. Adding or reordering a parameter means
            ' changing both places together.
            MyBase.InvokeAsync(Me.onBeginServis_Storno_Avansne_Fakture_Kreiraj_FUDelegate, New Object() {FirmaID, Datum, NizZagsova}, Me.onEndServis_Storno_Avansne_Fakture_Kreiraj_FUDelegate, Me.onServis_Storno_Avansne_Fakture_Kreiraj_FUCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' This synchronous call blocks the calling thread until the reply arrives or the channel
        ''' times out. Called from the UI thread, the form stops responding meanwhile.
        ''' </summary>
        Public Function Servis_Avansne_Fakture_Povezivanje_0(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.Servis_Avansne_Fakture_Povezivanje_0
            ' A service fault or communication error is thrown here, on the calling thread. A
            ' communication error can leave the channel faulted, and later calls through this same
            ' client instance then fail as well.
            Return MyBase.Channel.Servis_Avansne_Fakture_Povezivanje_0(FirmaID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginServis_Avansne_Fakture_Povezivanje_0(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginServis_Avansne_Fakture_Povezivanje_0
            ' The asyncState given here comes back as the IAsyncResult's AsyncState. A caller of
            ' the raw pattern can use it to carry its own context into the callback.
            Return MyBase.Channel.BeginServis_Avansne_Fakture_Povezivanje_0(FirmaID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndServis_Avansne_Fakture_Povezivanje_0(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndServis_Avansne_Fakture_Povezivanje_0
            ' Returns the DataSet read from the reply. If the operation has not finished yet, this
            ' blocks until it does.
            Return MyBase.Channel.EndServis_Avansne_Fakture_Povezivanje_0(result)
        End Function
        
        Private Function OnBeginServis_Avansne_Fakture_Povezivanje_0(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Only index 0 is read, which matches the one-element array built in
            ' Servis_Avansne_Fakture_Povezivanje_0Async. Any extra element would be ignored rather
            ' than rejected.
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginServis_Avansne_Fakture_Povezivanje_0(FirmaID, callback, asyncState)
        End Function
        
        Private Function OnEndServis_Avansne_Fakture_Povezivanje_0(ByVal result As System.IAsyncResult) As Object()
            ' If the service replies with Nothing, that Nothing is wrapped like any other value.
            ' The handler can then get a completed event with no error and still no DataSet.
            Dim retVal As System.Data.DataSet = Me.EndServis_Avansne_Fakture_Povezivanje_0(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnServis_Avansne_Fakture_Povezivanje_0Completed(ByVal state As Object)
            ' With no handler attached, the returned DataSet and any error are dropped without
            ' notice.
            If (Not (Me.Servis_Avansne_Fakture_Povezivanje_0CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                ' The handler gets the DataSet from the Results array at index 0, where
                ' OnEndServis_Avansne_Fakture_Povezivanje_0 placed it.
                RaiseEvent Servis_Avansne_Fakture_Povezivanje_0Completed(Me, New Servis_Avansne_Fakture_Povezivanje_0CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub Servis_Avansne_Fakture_Povezivanje_0Async(ByVal FirmaID As String)
            ' Forwards to the overload with userState set to Nothing. Both overloads share the
            ' same delegates and raise the same event, so a handler cannot tell which overload
            ' started a call.
            Me.Servis_Avansne_Fakture_Povezivanje_0Async(FirmaID, Nothing)
        End Sub
        
        Public Sub Servis_Avansne_Fakture_Povezivanje_0Async(ByVal FirmaID As String, ByVal userState As Object)
            ' Each of these three delegate fields belongs to this operation alone, so the
            ' operations of this client never overwrite each other's delegates.
            If (Me.onBeginServis_Avansne_Fakture_Povezivanje_0Delegate Is Nothing) Then
                Me.onBeginServis_Avansne_Fakture_Povezivanje_0Delegate = AddressOf Me.OnBeginServis_Avansne_Fakture_Povezivanje_0
            End If
            If (Me.onEndServis_Avansne_Fakture_Povezivanje_0Delegate Is Nothing) Then
                Me.onEndServis_Avansne_Fakture_Povezivanje_0Delegate = AddressOf Me.OnEndServis_Avansne_Fakture_Povezivanje_0
            End If
            If (Me.onServis_Avansne_Fakture_Povezivanje_0CompletedDelegate Is Nothing) Then
                Me.onServis_Avansne_Fakture_Povezivanje_0CompletedDelegate = AddressOf Me.OnServis_Avansne_Fakture_Povezivanje_0Completed
            End If
            ' FirmaID is the only argument, so the array has one element, which
            ' OnBeginServis_Avansne_Fakture_Povezivanje_0 reads at index 0.
            MyBase.InvokeAsync(Me.onBeginServis_Avansne_Fakture_Povezivanje_0Delegate, New Object() {FirmaID}, Me.onEndServis_Avansne_Fakture_Povezivanje_0Delegate, Me.onServis_Avansne_Fakture_Povezivanje_0CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' OtacID is an Integer, so 0 is sent as an ordinary value. Nothing here tells an unset id
        ''' apart from a real one.
        ''' </summary>
        Public Function Servis_Avansne_Fakture_Povezivanje_1(ByVal FirmaID As String, ByVal OtacID As Integer) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.Servis_Avansne_Fakture_Povezivanje_1
            Return MyBase.Channel.Servis_Avansne_Fakture_Povezivanje_1(FirmaID, OtacID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginServis_Avansne_Fakture_Povezivanje_1(ByVal FirmaID As String, ByVal OtacID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginServis_Avansne_Fakture_Povezivanje_1
            ' Both arguments go straight to the channel. The IAsyncResult returned here is the
            ' handle that End needs for this call.
            Return MyBase.Channel.BeginServis_Avansne_Fakture_Povezivanje_1(FirmaID, OtacID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndServis_Avansne_Fakture_Povezivanje_1(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndServis_Avansne_Fakture_Povezivanje_1
            Return MyBase.Channel.EndServis_Avansne_Fakture_Povezivanje_1(result)
        End Function
        
        Private Function OnBeginServis_Avansne_Fakture_Povezivanje_1(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' OtacID arrives boxed at position 1 of the array built in the Async method; a value
            ' of another type there throws InvalidCastException when unboxed.
            Dim OtacID As Integer = CType(inValues(1),Integer)
            ' OtacID goes on as the unboxed Integer, so the service receives the value the caller
            ' gave.
            Return Me.BeginServis_Avansne_Fakture_Povezivanje_1(FirmaID, OtacID, callback, asyncState)
        End Function
        
        Private Function OnEndServis_Avansne_Fakture_Povezivanje_1(ByVal result As System.IAsyncResult) As Object()
            ' The DataSet from End is this operation's only return value, so the array has exactly
            ' one element.
            Dim retVal As System.Data.DataSet = Me.EndServis_Avansne_Fakture_Povezivanje_1(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnServis_Avansne_Fakture_Povezivanje_1Completed(ByVal state As Object)
            ' An attached handler is the only place the result of
            ' Servis_Avansne_Fakture_Povezivanje_1Async can be seen, errors included. This check
            ' skips building the typed args when no handler is attached.
            If (Not (Me.Servis_Avansne_Fakture_Povezivanje_1CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Servis_Avansne_Fakture_Povezivanje_1Completed(Me, New Servis_Avansne_Fakture_Povezivanje_1CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub Servis_Avansne_Fakture_Povezivanje_1Async(ByVal FirmaID As String, ByVal OtacID As Integer)
            Me.Servis_Avansne_Fakture_Povezivanje_1Async(FirmaID, OtacID, Nothing)
        End Sub
        
        Public Sub Servis_Avansne_Fakture_Povezivanje_1Async(ByVal FirmaID As String, ByVal OtacID As Integer, ByVal userState As Object)
            If (Me.onBeginServis_Avansne_Fakture_Povezivanje_1Delegate Is Nothing) Then
                Me.onBeginServis_Avansne_Fakture_Povezivanje_1Delegate = AddressOf Me.OnBeginServis_Avansne_Fakture_Povezivanje_1
            End If
            If (Me.onEndServis_Avansne_Fakture_Povezivanje_1Delegate Is Nothing) Then
                Me.onEndServis_Avansne_Fakture_Povezivanje_1Delegate = AddressOf Me.OnEndServis_Avansne_Fakture_Povezivanje_1
            End If
            If (Me.onServis_Avansne_Fakture_Povezivanje_1CompletedDelegate Is Nothing) Then
                Me.onServis_Avansne_Fakture_Povezivanje_1CompletedDelegate = AddressOf Me.OnServis_Avansne_Fakture_Povezivanje_1Completed
            End If
            ' Argument order in this array must match the indexes read in
            ' OnBeginServis_Avansne_Fakture_Povezivanje_1: FirmaID at 0, OtacID at 1.
            MyBase.InvokeAsync(Me.onBeginServis_Avansne_Fakture_Povezivanje_1Delegate, New Object() {FirmaID, OtacID}, Me.onEndServis_Avansne_Fakture_Povezivanje_1Delegate, Me.onServis_Avansne_Fakture_Povezivanje_1CompletedDelegate, userState)
        End Sub
        
        Public Function Servis_Avansne_Fakture_Povezivanje_2(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.Servis_Avansne_Fakture_Povezivanje_2
            ' Takes the same single FirmaID as Servis_Avansne_Fakture_Povezivanje_0 and also
            ' returns a DataSet, and only the channel operation differs. Calling one in place of
            ' the other compiles and runs with no sign of the mix-up.
            Return MyBase.Channel.Servis_Avansne_Fakture_Povezivanje_2(FirmaID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginServis_Avansne_Fakture_Povezivanje_2(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginServis_Avansne_Fakture_Povezivanje_2
            Return MyBase.Channel.BeginServis_Avansne_Fakture_Povezivanje_2(FirmaID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndServis_Avansne_Fakture_Povezivanje_2(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndServis_Avansne_Fakture_Povezivanje_2
            Return MyBase.Channel.EndServis_Avansne_Fakture_Povezivanje_2(result)
        End Function
        
        Private Function OnBeginServis_Avansne_Fakture_Povezivanje_2(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' A FirmaID given as Nothing arrives here as Nothing and is forwarded unchanged,
            ' because nothing on this path checks it.
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginServis_Avansne_Fakture_Povezivanje_2(FirmaID, callback, asyncState)
        End Function
        
        Private Function OnEndServis_Avansne_Fakture_Povezivanje_2(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndServis_Avansne_Fakture_Povezivanje_2(result)
            ' Each call creates a new one-element array, so one completion never shares its
            ' Results with another.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnServis_Avansne_Fakture_Povezivanje_2Completed(ByVal state As Object)
            If (Not (Me.Servis_Avansne_Fakture_Povezivanje_2CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Servis_Avansne_Fakture_Povezivanje_2Completed(Me, New Servis_Avansne_Fakture_Povezivanje_2CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub Servis_Avansne_Fakture_Povezivanje_2Async(ByVal FirmaID As String)
            Me.Servis_Avansne_Fakture_Povezivanje_2Async(FirmaID, Nothing)
        End Sub
        
        Public Sub Servis_Avansne_Fakture_Povezivanje_2Async(ByVal FirmaID As String, ByVal userState As Object)
            If (Me.onBeginServis_Avansne_Fakture_Povezivanje_2Delegate Is Nothing) Then
                Me.onBeginServis_Avansne_Fakture_Povezivanje_2Delegate = AddressOf Me.OnBeginServis_Avansne_Fakture_Povezivanje_2
            End If
            If (Me.onEndServis_Avansne_Fakture_Povezivanje_2Delegate Is Nothing) Then
                Me.onEndServis_Avansne_Fakture_Povezivanje_2Delegate = AddressOf Me.OnEndServis_Avansne_Fakture_Povezivanje_2
            End If
            If (Me.onServis_Avansne_Fakture_Povezivanje_2CompletedDelegate Is Nothing) Then
                Me.onServis_Avansne_Fakture_Povezivanje_2CompletedDelegate = AddressOf Me.OnServis_Avansne_Fakture_Povezivanje_2Completed
            End If
            ' Calling this again before the first call completes starts a second, independent
            ' operation. Each completion runs OnServis_Avansne_Fakture_Povezivanje_2Completed
            ' once.
            MyBase.InvokeAsync(Me.onBeginServis_Avansne_Fakture_Povezivanje_2Delegate, New Object() {FirmaID}, Me.onEndServis_Avansne_Fakture_Povezivanje_2Delegate, Me.onServis_Avansne_Fakture_Povezivanje_2CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns the service's string reply as it is, and this client does not read or act on it.
        ''' ZagID comes before OtacID here, and the same order holds in every form of this
        ''' operation.
        ''' </summary>
        Public Function Servis_Avansne_Fakture_Povezivanje_Oslobodi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OtacID As Integer) As String Implements LineWin.CloudAlati.ICloudAlati.Servis_Avansne_Fakture_Povezivanje_Oslobodi
            Return MyBase.Channel.Servis_Avansne_Fakture_Povezivanje_Oslobodi(FirmaID, ZagID, OtacID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginServis_Avansne_Fakture_Povezivanje_Oslobodi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginServis_Avansne_Fakture_Povezivanje_Oslobodi
            ' Takes the same three values in the same order as the blocking call, and only the
            ' reply is deferred to End.
            Return MyBase.Channel.BeginServis_Avansne_Fakture_Povezivanje_Oslobodi(FirmaID, ZagID, OtacID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndServis_Avansne_Fakture_Povezivanje_Oslobodi(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndServis_Avansne_Fakture_Povezivanje_Oslobodi
            ' Returns the string from the reply. A service fault for this call is thrown here, on
            ' whichever thread calls End.
            Return MyBase.Channel.EndServis_Avansne_Fakture_Povezivanje_Oslobodi(result)
        End Function
        
        Private Function OnBeginServis_Avansne_Fakture_Povezivanje_Oslobodi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' ZagID and OtacID are both Integer, so swapping their positions here or in the array
            ' built by the Async method still compiles and casts without error. The service then
            ' silently receives the two ids reversed.
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim OtacID As Integer = CType(inValues(2),Integer)
            ' ZagID and OtacID are passed in the order the Begin signature expects: ZagID first,
            ' then OtacID.
            Return Me.BeginServis_Avansne_Fakture_Povezivanje_Oslobodi(FirmaID, ZagID, OtacID, callback, asyncState)
        End Function
        
        Private Function OnEndServis_Avansne_Fakture_Povezivanje_Oslobodi(ByVal result As System.IAsyncResult) As Object()
            ' The string from End is wrapped at index 0. If End throws, OnEnd returns nothing, and
            ' the handler sees the exception as e.Error.
            Dim retVal As String = Me.EndServis_Avansne_Fakture_Povezivanje_Oslobodi(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnServis_Avansne_Fakture_Povezivanje_OslobodiCompleted(ByVal state As Object)
            ' With no handler attached, the returned string and any error are dropped without
            ' notice.
            If (Not (Me.Servis_Avansne_Fakture_Povezivanje_OslobodiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Servis_Avansne_Fakture_Povezivanje_OslobodiCompleted(Me, New Servis_Avansne_Fakture_Povezivanje_OslobodiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub Servis_Avansne_Fakture_Povezivanje_OslobodiAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OtacID As Integer)
            Me.Servis_Avansne_Fakture_Povezivanje_OslobodiAsync(FirmaID, ZagID, OtacID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Both ids are Integers taken by value and boxed into the array. Changing the caller's
        ''' variables after this returns cannot alter the queued request.
        ''' </summary>
        Public Sub Servis_Avansne_Fakture_Povezivanje_OslobodiAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal userState As Object)
            If (Me.onBeginServis_Avansne_Fakture_Povezivanje_OslobodiDelegate Is Nothing) Then
                Me.onBeginServis_Avansne_Fakture_Povezivanje_OslobodiDelegate = AddressOf Me.OnBeginServis_Avansne_Fakture_Povezivanje_Oslobodi
            End If
            If (Me.onEndServis_Avansne_Fakture_Povezivanje_OslobodiDelegate Is Nothing) Then
                Me.onEndServis_Avansne_Fakture_Povezivanje_OslobodiDelegate = AddressOf Me.OnEndServis_Avansne_Fakture_Povezivanje_Oslobodi
            End If
            If (Me.onServis_Avansne_Fakture_Povezivanje_OslobodiCompletedDelegate Is Nothing) Then
                Me.onServis_Avansne_Fakture_Povezivanje_OslobodiCompletedDelegate = AddressOf Me.OnServis_Avansne_Fakture_Povezivanje_OslobodiCompleted
            End If
            ' Argument order in this array must match the indexes read in
            ' OnBeginServis_Avansne_Fakture_Povezivanje_Oslobodi: FirmaID at 0, ZagID at 1, OtacID
            ' at 2.
            MyBase.InvokeAsync(Me.onBeginServis_Avansne_Fakture_Povezivanje_OslobodiDelegate, New Object() {FirmaID, ZagID, OtacID}, Me.onEndServis_Avansne_Fakture_Povezivanje_OslobodiDelegate, Me.onServis_Avansne_Fakture_Povezivanje_OslobodiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes the same three arguments as Servis_Avansne_Fakture_Povezivanje_Oslobodi and also
        ''' returns a string. Calling one name in place of the other compiles and runs, but it
        ''' invokes the other service operation.
        ''' </summary>
        Public Function Servis_Avansne_Fakture_Povezivanje_Povezi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OtacID As Integer) As String Implements LineWin.CloudAlati.ICloudAlati.Servis_Avansne_Fakture_Povezivanje_Povezi
            Return MyBase.Channel.Servis_Avansne_Fakture_Povezivanje_Povezi(FirmaID, ZagID, OtacID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginServis_Avansne_Fakture_Povezivanje_Povezi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginServis_Avansne_Fakture_Povezivanje_Povezi
            Return MyBase.Channel.BeginServis_Avansne_Fakture_Povezivanje_Povezi(FirmaID, ZagID, OtacID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndServis_Avansne_Fakture_Povezivanje_Povezi(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndServis_Avansne_Fakture_Povezivanje_Povezi
            ' If called before the reply has arrived, this blocks until the matching Begin's
            ' operation completes, then returns its string.
            Return MyBase.Channel.EndServis_Avansne_Fakture_Povezivanje_Povezi(result)
        End Function
        
        Private Function OnBeginServis_Avansne_Fakture_Povezivanje_Povezi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' ZagID and OtacID are both Integer, so swapping their positions here or in the array
            ' built by the Async method still compiles and casts without error. The service then
            ' silently receives the two ids reversed.
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim OtacID As Integer = CType(inValues(2),Integer)
            Return Me.BeginServis_Avansne_Fakture_Povezivanje_Povezi(FirmaID, ZagID, OtacID, callback, asyncState)
        End Function
        
        Private Function OnEndServis_Avansne_Fakture_Povezivanje_Povezi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndServis_Avansne_Fakture_Povezivanje_Povezi(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnServis_Avansne_Fakture_Povezivanje_PoveziCompleted(ByVal state As Object)
            ' The handler has to be attached before the call completes. This check runs once, when
            ' the completion is posted, so a handler attached later never sees this result.
            If (Not (Me.Servis_Avansne_Fakture_Povezivanje_PoveziCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Servis_Avansne_Fakture_Povezivanje_PoveziCompleted(Me, New Servis_Avansne_Fakture_Povezivanje_PoveziCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub Servis_Avansne_Fakture_Povezivanje_PoveziAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OtacID As Integer)
            Me.Servis_Avansne_Fakture_Povezivanje_PoveziAsync(FirmaID, ZagID, OtacID, Nothing)
        End Sub
        
        Public Sub Servis_Avansne_Fakture_Povezivanje_PoveziAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal userState As Object)
            If (Me.onBeginServis_Avansne_Fakture_Povezivanje_PoveziDelegate Is Nothing) Then
                Me.onBeginServis_Avansne_Fakture_Povezivanje_PoveziDelegate = AddressOf Me.OnBeginServis_Avansne_Fakture_Povezivanje_Povezi
            End If
            If (Me.onEndServis_Avansne_Fakture_Povezivanje_PoveziDelegate Is Nothing) Then
                Me.onEndServis_Avansne_Fakture_Povezivanje_PoveziDelegate = AddressOf Me.OnEndServis_Avansne_Fakture_Povezivanje_Povezi
            End If
            If (Me.onServis_Avansne_Fakture_Povezivanje_PoveziCompletedDelegate Is Nothing) Then
                Me.onServis_Avansne_Fakture_Povezivanje_PoveziCompletedDelegate = AddressOf Me.OnServis_Avansne_Fakture_Povezivanje_PoveziCompleted
            End If
            ' Argument order in this array must match the indexes read in
            ' OnBeginServis_Avansne_Fakture_Povezivanje_Povezi: FirmaID at 0, ZagID at 1, OtacID
            ' at 2.
            MyBase.InvokeAsync(Me.onBeginServis_Avansne_Fakture_Povezivanje_PoveziDelegate, New Object() {FirmaID, ZagID, OtacID}, Me.onEndServis_Avansne_Fakture_Povezivanje_PoveziDelegate, Me.onServis_Avansne_Fakture_Povezivanje_PoveziCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' The whole DataSet is serialized into the single request message, so the request grows
        ''' with the number of tables and rows it holds.
        ''' </summary>
        Public Function Servis_Import_FileMaker(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String Implements LineWin.CloudAlati.ICloudAlati.Servis_Import_FileMaker
            ' Runs on the calling thread and blocks for the whole upload and the service's
            ' processing. With a large DataSet, this can run past the channel's send or receive
            ' timeout.
            Return MyBase.Channel.Servis_Import_FileMaker(FirmaID, DS)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginServis_Import_FileMaker(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginServis_Import_FileMaker
            Return MyBase.Channel.BeginServis_Import_FileMaker(FirmaID, DS, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndServis_Import_FileMaker(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndServis_Import_FileMaker
            ' The import's string reply is the only thing that comes back. DS is passed ByVal, so
            ' no changes made by the service flow back into the caller's DataSet.
            Return MyBase.Channel.EndServis_Import_FileMaker(result)
        End Function
        
        Private Function OnBeginServis_Import_FileMaker(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' FirmaID is read at index 0 and DS at index 1. The Async method builds the array from
            ' exactly these two typed parameters, so it holds nothing else.
            Dim FirmaID As String = CType(inValues(0),String)
            ' A DataSet passed as Nothing stays Nothing through this cast and is sent as such.
            Dim DS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Return Me.BeginServis_Import_FileMaker(FirmaID, DS, callback, asyncState)
        End Function
        
        Private Function OnEndServis_Import_FileMaker(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndServis_Import_FileMaker(result)
            ' The import's reply string is the single element that the handler reads from Results.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnServis_Import_FileMakerCompleted(ByVal state As Object)
            ' With no handler attached, the import's returned string and any error are dropped
            ' without notice.
            If (Not (Me.Servis_Import_FileMakerCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Servis_Import_FileMakerCompleted(Me, New Servis_Import_FileMakerCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub Servis_Import_FileMakerAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet)
            Me.Servis_Import_FileMakerAsync(FirmaID, DS, Nothing)
        End Sub
        
        Public Sub Servis_Import_FileMakerAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginServis_Import_FileMakerDelegate Is Nothing) Then
                Me.onBeginServis_Import_FileMakerDelegate = AddressOf Me.OnBeginServis_Import_FileMaker
            End If
            If (Me.onEndServis_Import_FileMakerDelegate Is Nothing) Then
                Me.onEndServis_Import_FileMakerDelegate = AddressOf Me.OnEndServis_Import_FileMaker
            End If
            If (Me.onServis_Import_FileMakerCompletedDelegate Is Nothing) Then
                Me.onServis_Import_FileMakerCompletedDelegate = AddressOf Me.OnServis_Import_FileMakerCompleted
            End If
            ' Argument order in this array must match the indexes read in
            ' OnBeginServis_Import_FileMaker: FirmaID at 0, DS at 1.
            MyBase.InvokeAsync(Me.onBeginServis_Import_FileMakerDelegate, New Object() {FirmaID, DS}, Me.onEndServis_Import_FileMakerDelegate, Me.onServis_Import_FileMakerCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' sMessage is ByRef in both directions: its current value is sent, and the service's
        ''' message replaces it when the call returns.
        ''' </summary>
        Public Function Fisk_PreuzimanjeNaServis_Report(ByVal FirmaID As String, ByVal FIS_ID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.Fisk_PreuzimanjeNaServis_Report
            ' sMessage is passed on as a reference to the caller's own variable, so the value that
            ' the channel writes lands directly in that variable.
            Return MyBase.Channel.Fisk_PreuzimanjeNaServis_Report(FirmaID, FIS_ID, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFisk_PreuzimanjeNaServis_Report(ByVal FirmaID As String, ByVal FIS_ID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginFisk_PreuzimanjeNaServis_Report
            ' Only the current value of sMessage is sent here. The message from the reply comes
            ' back through End's sMessage argument, not through this ByRef parameter.
            Return MyBase.Channel.BeginFisk_PreuzimanjeNaServis_Report(FirmaID, FIS_ID, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFisk_PreuzimanjeNaServis_Report(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndFisk_PreuzimanjeNaServis_Report
            ' sMessage comes before the IAsyncResult because in this pattern End returns ByRef
            ' values ahead of its result parameter. The variable passed here receives the reply's
            ' message, and the DataSet is the return value.
            Return MyBase.Channel.EndFisk_PreuzimanjeNaServis_Report(sMessage, result)
        End Function
        
    End Class

End Namespace
