' Offers a group of ICloudAlati service operations in three forms each: a blocking call that
' forwards straight to the WCF channel, a Begin/End pair using the IAsyncResult pattern, and an
' event-based Async call. The event-based path goes through ClientBase.InvokeAsync. The Async
' method packs its arguments into an Object array, and the private OnBegin method unpacks them by
' position and calls Begin. The private OnEnd method then calls End and packs the outputs into a
' result array, and the private On...Completed method raises the matching Completed event with
' that array. The only state these paths share is a set of delegate fields, created on the first
' Async call of each operation and reused afterwards, and each Async method's argument order must
' match the indexes its OnBegin method reads.
Option Strict On
Option Explicit On


Namespace CloudAlati
    
    Partial Public Class CloudAlatiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati)
        Implements LineWin.CloudAlati.ICloudAlati
        
        ''' <summary>
        ''' InvokeAsync calls this with the array built in PutniNalozi_PrintAsync, along with its
        ''' own callback and state object. The IAsyncResult returned here is the one InvokeAsync
        ''' later hands to OnEndPutniNalozi_Print.
        ''' </summary>
        Private Function OnBeginPutniNalozi_Print(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Indexes 0, 1 and 2 must stay in step with the array literal in
            ' PutniNalozi_PrintAsync. All three are strings, so swapping two there would send ID
            ' as Firma without any error. Under Option Strict each Object element needs an
            ' explicit CType, and a Nothing element converts to a Nothing String.
            Dim Firma As String = CType(inValues(0),String)
            Dim ID As String = CType(inValues(1),String)
            Dim sMessage As String = CType(inValues(2),String)
            ' sMessage goes to Begin's ByRef parameter, but anything written back lands only in
            ' this local and is dropped. The message returned by the service is read in
            ' OnEndPutniNalozi_Print instead.
            Return Me.BeginPutniNalozi_Print(Firma, ID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' InvokeAsync calls this once the call has finished, passing the IAsyncResult from
        ''' OnBeginPutniNalozi_Print. An exception thrown by End is reported through the Completed
        ''' event's Error rather than to the code that called the Async method.
        ''' </summary>
        Private Function OnEndPutniNalozi_Print(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization(Of String) gives the String default, Nothing. As a
            ' result, sMessage holds only what End writes back through its ByRef parameter.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndPutniNalozi_Print(sMessage, result)
            ' The message sits at index 0 and the DataSet at index 1, and this array reaches the
            ' event args as e.Results. Keep this order in step with the class that reads that
            ' array.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' InvokeAsync posts this through the SynchronizationContext captured when it was called,
        ''' so on a UI thread the handlers run on that thread. state is the
        ''' InvokeAsyncCompletedEventArgs that InvokeAsync built.
        ''' </summary>
        Private Sub OnPutniNalozi_PrintCompleted(ByVal state As Object)
            ' PutniNalozi_PrintCompletedEvent is the backing field Visual Basic creates for the
            ' PutniNalozi_PrintCompleted event. When no handler is attached, no args object is
            ' built and the results are dropped.
            If (Not (Me.PutniNalozi_PrintCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across unchanged. When the
                ' call failed, e.Error holds the exception and e.Results may be Nothing, so
                ' handlers need to look at Error before reading results.
                RaiseEvent PutniNalozi_PrintCompleted(Me, New PutniNalozi_PrintCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Sub PutniNalozi_PrintAsync(ByVal Firma As String, ByVal ID As String, ByVal sMessage As String)
            ' Passes Nothing as userState, so handlers cannot tell overlapping PutniNalozi_Print
            ' calls apart by e.UserState.
            Me.PutniNalozi_PrintAsync(Firma, ID, sMessage, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub PutniNalozi_PrintAsync(ByVal Firma As String, ByVal ID As String, ByVal sMessage As String, ByVal userState As Object)
            ' Creates the three delegates on the first call and caches them in fields of this
            ' client instance. Every later PutniNalozi_PrintAsync call on the same client reuses
            ' them instead of allocating new ones.
            If (Me.onBeginPutniNalozi_PrintDelegate Is Nothing) Then
                Me.onBeginPutniNalozi_PrintDelegate = AddressOf Me.OnBeginPutniNalozi_Print
            End If
            If (Me.onEndPutniNalozi_PrintDelegate Is Nothing) Then
                Me.onEndPutniNalozi_PrintDelegate = AddressOf Me.OnEndPutniNalozi_Print
            End If
            If (Me.onPutniNalozi_PrintCompletedDelegate Is Nothing) Then
                Me.onPutniNalozi_PrintCompletedDelegate = AddressOf Me.OnPutniNalozi_PrintCompleted
            End If
            ' Returns at once; the outcome arrives only through the PutniNalozi_PrintCompleted
            ' event. For example, Firma "A", ID "7" and sMessage Nothing pack as {"A", "7",
            ' Nothing}, which OnBeginPutniNalozi_Print reads back at indexes 0 to 2.
            Me.InvokeAsync(Me.onBeginPutniNalozi_PrintDelegate, New Object() {Firma, ID, sMessage}, Me.onEndPutniNalozi_PrintDelegate, Me.onPutniNalozi_PrintCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function PutniNalozi_GetNextNalog(ByVal Firma As String) As String Implements LineWin.CloudAlati.ICloudAlati.PutniNalozi_GetNextNalog
            ' Blocking call: the thread waits for the reply string from the channel, and faults or
            ' timeouts surface here as exceptions.
            Return MyBase.Channel.PutniNalozi_GetNextNalog(Firma)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPutniNalozi_GetNextNalog(ByVal Firma As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginPutniNalozi_GetNextNalog
            ' The EditorBrowsable Advanced attribute hides this from IntelliSense by default. The
            ' returned IAsyncResult must be passed to EndPutniNalozi_GetNextNalog to obtain the
            ' string.
            Return MyBase.Channel.BeginPutniNalozi_GetNextNalog(Firma, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPutniNalozi_GetNextNalog(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndPutniNalozi_GetNextNalog
            ' Blocks until the call has completed if it has not yet, then returns the string or
            ' throws the error the call produced.
            Return MyBase.Channel.EndPutniNalozi_GetNextNalog(result)
        End Function
        
        Private Function OnBeginPutniNalozi_GetNextNalog(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            ' Only one argument travels in the array, so index 0 is Firma, matching the
            ' single-element array built in PutniNalozi_GetNextNalogAsync.
            Return Me.BeginPutniNalozi_GetNextNalog(Firma, callback, asyncState)
        End Function
        
        Private Function OnEndPutniNalozi_GetNextNalog(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndPutniNalozi_GetNextNalog(result)
            ' Wraps the single string result in a one-element array, so the event args receive it
            ' at index 0. This operation has no sMessage output, unlike the Print and PopulateGrid
            ' paths.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnPutniNalozi_GetNextNalogCompleted(ByVal state As Object)
            If (Not (Me.PutniNalozi_GetNextNalogCompletedEvent) Is Nothing) Then
                ' The cast succeeds because InvokeAsync posts an InvokeAsyncCompletedEventArgs as
                ' the state for this callback.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent PutniNalozi_GetNextNalogCompleted(Me, New PutniNalozi_GetNextNalogCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Sub PutniNalozi_GetNextNalogAsync(ByVal Firma As String)
            ' Passes Nothing as userState, so e.UserState in the Completed event will be Nothing.
            Me.PutniNalozi_GetNextNalogAsync(Firma, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub PutniNalozi_GetNextNalogAsync(ByVal Firma As String, ByVal userState As Object)
            ' Uses the same lazy caching as the other Async methods. The fields belong to the
            ' client instance, so a new client builds its own delegates on first use.
            If (Me.onBeginPutniNalozi_GetNextNalogDelegate Is Nothing) Then
                Me.onBeginPutniNalozi_GetNextNalogDelegate = AddressOf Me.OnBeginPutniNalozi_GetNextNalog
            End If
            If (Me.onEndPutniNalozi_GetNextNalogDelegate Is Nothing) Then
                Me.onEndPutniNalozi_GetNextNalogDelegate = AddressOf Me.OnEndPutniNalozi_GetNextNalog
            End If
            If (Me.onPutniNalozi_GetNextNalogCompletedDelegate Is Nothing) Then
                Me.onPutniNalozi_GetNextNalogCompletedDelegate = AddressOf Me.OnPutniNalozi_GetNextNalogCompleted
            End If
            ' userState passes through InvokeAsync untouched and comes back as e.UserState in the
            ' PutniNalozi_GetNextNalogCompleted event.
            Me.InvokeAsync(Me.onBeginPutniNalozi_GetNextNalogDelegate, New Object() {Firma}, Me.onEndPutniNalozi_GetNextNalogDelegate, Me.onPutniNalozi_GetNextNalogCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function PutniVozila_Brisi(ByVal Firma As String, ByVal Broj As String) As String Implements LineWin.CloudAlati.ICloudAlati.PutniVozila_Brisi
            ' Blocking call that sends Firma and Broj exactly as given. The returned string is the
            ' service's reply, passed back with no check here.
            Return MyBase.Channel.PutniVozila_Brisi(Firma, Broj)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPutniVozila_Brisi(ByVal Firma As String, ByVal Broj As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginPutniVozila_Brisi
            ' The channel invokes callback directly when the reply arrives, without going through
            ' the caller's SynchronizationContext as the event path does.
            Return MyBase.Channel.BeginPutniVozila_Brisi(Firma, Broj, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPutniVozila_Brisi(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndPutniVozila_Brisi
            ' Blocks until completion if needed, then returns the reply string or rethrows the
            ' call's error.
            Return MyBase.Channel.EndPutniVozila_Brisi(result)
        End Function
        
        Private Function OnBeginPutniVozila_Brisi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            ' Reads two positions: index 0 is Firma and index 1 is Broj, matching {Firma, Broj} in
            ' PutniVozila_BrisiAsync.
            Dim Broj As String = CType(inValues(1),String)
            Return Me.BeginPutniVozila_Brisi(Firma, Broj, callback, asyncState)
        End Function
        
        Private Function OnEndPutniVozila_Brisi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndPutniVozila_Brisi(result)
            ' Builds a one-element result array holding the reply string at index 0.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnPutniVozila_BrisiCompleted(ByVal state As Object)
            If (Not (Me.PutniVozila_BrisiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                ' Raised with the same Results array that OnEndPutniVozila_Brisi built, and only
                ' when a handler is attached.
                RaiseEvent PutniVozila_BrisiCompleted(Me, New PutniVozila_BrisiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Sub PutniVozila_BrisiAsync(ByVal Firma As String, ByVal Broj As String)
            ' Passes Nothing as userState, so overlapping calls cannot be told apart in the
            ' handler.
            Me.PutniVozila_BrisiAsync(Firma, Broj, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub PutniVozila_BrisiAsync(ByVal Firma As String, ByVal Broj As String, ByVal userState As Object)
            ' The delegates are cached per client as in the other Async methods, so only the first
            ' call on a client creates them.
            If (Me.onBeginPutniVozila_BrisiDelegate Is Nothing) Then
                Me.onBeginPutniVozila_BrisiDelegate = AddressOf Me.OnBeginPutniVozila_Brisi
            End If
            If (Me.onEndPutniVozila_BrisiDelegate Is Nothing) Then
                Me.onEndPutniVozila_BrisiDelegate = AddressOf Me.OnEndPutniVozila_Brisi
            End If
            If (Me.onPutniVozila_BrisiCompletedDelegate Is Nothing) Then
                Me.onPutniVozila_BrisiCompletedDelegate = AddressOf Me.OnPutniVozila_BrisiCompleted
            End If
            ' Returns before the request completes; the reply string arrives through
            ' PutniVozila_BrisiCompleted.
            Me.InvokeAsync(Me.onBeginPutniVozila_BrisiDelegate, New Object() {Firma, Broj}, Me.onEndPutniVozila_BrisiDelegate, Me.onPutniVozila_BrisiCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function PutniVozila_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByRef sMessage As String) As String Implements LineWin.CloudAlati.ICloudAlati.PutniVozila_Snimi
            ' The channel serializes DS into the request, so changes made to DS after this call do
            ' not reach the service. sMessage is ByRef, so the caller's variable is overwritten
            ' with the message from the reply, alongside the returned string.
            Return MyBase.Channel.PutniVozila_Snimi(Firma, isNew, DS, sMessage)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPutniVozila_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginPutniVozila_Snimi
            ' The message from the reply is read through EndPutniVozila_Snimi's ByRef parameter.
            Return MyBase.Channel.BeginPutniVozila_Snimi(Firma, isNew, DS, sMessage, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPutniVozila_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndPutniVozila_Snimi
            ' sMessage comes before the IAsyncResult here because the ByRef output precedes result
            ' in this signature. Blocks until completion if the call has not finished.
            Return MyBase.Channel.EndPutniVozila_Snimi(sMessage, result)
        End Function
        
        Private Function OnBeginPutniVozila_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            ' isNew was boxed as a Boolean in PutniVozila_SnimiAsync, so CType simply unboxes it.
            ' An element of another type would go through Visual Basic's runtime conversion
            ' instead; for example, the string "True" would become True.
            Dim isNew As Boolean = CType(inValues(1),Boolean)
            ' Casts back to the same DataSet reference the caller passed; it is not copied.
            Dim DS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            ' Index 3 holds the caller's input message, which is sent with the request because the
            ' parameter is ByRef. The message coming back is read in OnEndPutniVozila_Snimi.
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginPutniVozila_Snimi(Firma, isNew, DS, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndPutniVozila_Snimi(ByVal result As System.IAsyncResult) As Object()
            ' Starts as Nothing and is filled by End, so the input message given to
            ' PutniVozila_SnimiAsync never appears in the results.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As String = Me.EndPutniVozila_Snimi(sMessage, result)
            ' Puts the message at index 0 and the returned string at index 1, the same output
            ' order that the Print and PopulateGrid paths use.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnPutniVozila_SnimiCompleted(ByVal state As Object)
            ' When no PutniVozila_SnimiCompleted handler is attached, the message and string from
            ' the reply are discarded.
            If (Not (Me.PutniVozila_SnimiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent PutniVozila_SnimiCompleted(Me, New PutniVozila_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Sub PutniVozila_SnimiAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByVal sMessage As String)
            ' Passes Nothing as userState; the four operation arguments are forwarded unchanged.
            Me.PutniVozila_SnimiAsync(Firma, isNew, DS, sMessage, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub PutniVozila_SnimiAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByVal sMessage As String, ByVal userState As Object)
            ' The three Snimi delegates are created on the first call only and reused afterwards
            ' on this client.
            If (Me.onBeginPutniVozila_SnimiDelegate Is Nothing) Then
                Me.onBeginPutniVozila_SnimiDelegate = AddressOf Me.OnBeginPutniVozila_Snimi
            End If
            If (Me.onEndPutniVozila_SnimiDelegate Is Nothing) Then
                Me.onEndPutniVozila_SnimiDelegate = AddressOf Me.OnEndPutniVozila_Snimi
            End If
            If (Me.onPutniVozila_SnimiCompletedDelegate Is Nothing) Then
                Me.onPutniVozila_SnimiCompletedDelegate = AddressOf Me.OnPutniVozila_SnimiCompleted
            End If
            ' For example, PutniVozila_SnimiAsync("A", True, ds, Nothing) packs {"A", True, ds,
            ' Nothing}. True is boxed here and unboxed at index 1 by OnBeginPutniVozila_Snimi.
            Me.InvokeAsync(Me.onBeginPutniVozila_SnimiDelegate, New Object() {Firma, isNew, DS, sMessage}, Me.onEndPutniVozila_SnimiDelegate, Me.onPutniVozila_SnimiCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function PutniVozila_PopulateGrid(ByVal Firma As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.PutniVozila_PopulateGrid
            ' Blocking call returning a DataSet. sMessage is both sent and overwritten by the
            ' reply, so after the call the caller's variable holds the service's message.
            Return MyBase.Channel.PutniVozila_PopulateGrid(Firma, sMessage)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPutniVozila_PopulateGrid(ByVal Firma As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginPutniVozila_PopulateGrid
            ' Returns once the request is under way; the DataSet and message come from
            ' EndPutniVozila_PopulateGrid.
            Return MyBase.Channel.BeginPutniVozila_PopulateGrid(Firma, sMessage, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPutniVozila_PopulateGrid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndPutniVozila_PopulateGrid
            ' Writes the reply's message into sMessage and returns the DataSet, blocking until the
            ' call completes.
            Return MyBase.Channel.EndPutniVozila_PopulateGrid(sMessage, result)
        End Function
        
        Private Function OnBeginPutniVozila_PopulateGrid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            ' Index 1 is the caller's input message, matching {Firma, sMessage} in
            ' PutniVozila_PopulateGridAsync.
            Dim sMessage As String = CType(inValues(1),String)
            Return Me.BeginPutniVozila_PopulateGrid(Firma, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndPutniVozila_PopulateGrid(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            ' The local starts as Nothing and is overwritten by End with the message from the
            ' reply.
            Dim retVal As System.Data.DataSet = Me.EndPutniVozila_PopulateGrid(sMessage, result)
            ' Puts the message at index 0 and the DataSet at index 1 in the array handed to
            ' PutniVozila_PopulateGridCompletedEventArgs.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnPutniVozila_PopulateGridCompleted(ByVal state As Object)
            ' Builds the event args only when a handler is attached; otherwise the DataSet from
            ' the reply is dropped.
            If (Not (Me.PutniVozila_PopulateGridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent PutniVozila_PopulateGridCompleted(Me, New PutniVozila_PopulateGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Sub PutniVozila_PopulateGridAsync(ByVal Firma As String, ByVal sMessage As String)
            ' Takes an sMessage input, unlike the GetNextNalog overloads, because the operation's
            ' message parameter is ByRef and travels in both directions.
            Me.PutniVozila_PopulateGridAsync(Firma, sMessage, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub PutniVozila_PopulateGridAsync(ByVal Firma As String, ByVal sMessage As String, ByVal userState As Object)
            ' Each delegate field is set only when it is still Nothing, so the first call on a
            ' client fills all three.
            If (Me.onBeginPutniVozila_PopulateGridDelegate Is Nothing) Then
                Me.onBeginPutniVozila_PopulateGridDelegate = AddressOf Me.OnBeginPutniVozila_PopulateGrid
            End If
            If (Me.onEndPutniVozila_PopulateGridDelegate Is Nothing) Then
                Me.onEndPutniVozila_PopulateGridDelegate = AddressOf Me.OnEndPutniVozila_PopulateGrid
            End If
            If (Me.onPutniVozila_PopulateGridCompletedDelegate Is Nothing) Then
                Me.onPutniVozila_PopulateGridCompletedDelegate = AddressOf Me.OnPutniVozila_PopulateGridCompleted
            End If
            ' The outcome, a DataSet plus message, is delivered only through
            ' PutniVozila_PopulateGridCompleted.
            Me.InvokeAsync(Me.onBeginPutniVozila_PopulateGridDelegate, New Object() {Firma, sMessage}, Me.onEndPutniVozila_PopulateGridDelegate, Me.onPutniVozila_PopulateGridCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function PutniVozila_Print(ByVal Firma As String, ByVal ID As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.PutniVozila_Print
            ' Has the same shape as PutniVozila_PopulateGrid plus an ID argument: the DataSet is
            ' returned and sMessage is updated in place from the reply.
            Return MyBase.Channel.PutniVozila_Print(Firma, ID, sMessage)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPutniVozila_Print(ByVal Firma As String, ByVal ID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginPutniVozila_Print
            ' The IAsyncResult must later be passed to EndPutniVozila_Print to obtain the DataSet
            ' and message.
            Return MyBase.Channel.BeginPutniVozila_Print(Firma, ID, sMessage, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPutniVozila_Print(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndPutniVozila_Print
            ' Blocks until completion if needed, then fills sMessage and returns the DataSet.
            Return MyBase.Channel.EndPutniVozila_Print(sMessage, result)
        End Function
        
        Private Function OnBeginPutniVozila_Print(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ID As String = CType(inValues(1),String)
            ' Indexes 0 to 2 are Firma, ID and sMessage, the order used by the array in
            ' PutniVozila_PrintAsync.
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginPutniVozila_Print(Firma, ID, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndPutniVozila_Print(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndPutniVozila_Print(sMessage, result)
            ' Returns {message, DataSet}, the same layout as OnEndPutniNalozi_Print, though it
            ' feeds a different event args class.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnPutniVozila_PrintCompleted(ByVal state As Object)
            ' Checks the backing field of PutniVozila_PrintCompleted, which is separate from the
            ' PutniNalozi_Print event.
            If (Not (Me.PutniVozila_PrintCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent PutniVozila_PrintCompleted(Me, New PutniVozila_PrintCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Sub PutniVozila_PrintAsync(ByVal Firma As String, ByVal ID As String, ByVal sMessage As String)
            ' Passes Nothing as userState and forwards the three arguments unchanged.
            Me.PutniVozila_PrintAsync(Firma, ID, sMessage, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub PutniVozila_PrintAsync(ByVal Firma As String, ByVal ID As String, ByVal sMessage As String, ByVal userState As Object)
            ' The delegates are cached per client and created only on the first call.
            If (Me.onBeginPutniVozila_PrintDelegate Is Nothing) Then
                Me.onBeginPutniVozila_PrintDelegate = AddressOf Me.OnBeginPutniVozila_Print
            End If
            If (Me.onEndPutniVozila_PrintDelegate Is Nothing) Then
                Me.onEndPutniVozila_PrintDelegate = AddressOf Me.OnEndPutniVozila_Print
            End If
            If (Me.onPutniVozila_PrintCompletedDelegate Is Nothing) Then
                Me.onPutniVozila_PrintCompletedDelegate = AddressOf Me.OnPutniVozila_PrintCompleted
            End If
            ' Packs {Firma, ID, sMessage} for OnBeginPutniVozila_Print and returns before any
            ' reply arrives.
            Me.InvokeAsync(Me.onBeginPutniVozila_PrintDelegate, New Object() {Firma, ID, sMessage}, Me.onEndPutniVozila_PrintDelegate, Me.onPutniVozila_PrintCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function PutniVozila_I_Teratna_GetNextNalog(ByVal Firma As String, ByVal Tip As Byte) As String Implements LineWin.CloudAlati.ICloudAlati.PutniVozila_I_Teratna_GetNextNalog
            ' Because Tip is a Byte, callers are held to 0 through 255 at compile time. The value
            ' is sent as given.
            Return MyBase.Channel.PutniVozila_I_Teratna_GetNextNalog(Firma, Tip)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPutniVozila_I_Teratna_GetNextNalog(ByVal Firma As String, ByVal Tip As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginPutniVozila_I_Teratna_GetNextNalog
            ' The reply string is obtained by passing the returned IAsyncResult to
            ' EndPutniVozila_I_Teratna_GetNextNalog.
            Return MyBase.Channel.BeginPutniVozila_I_Teratna_GetNextNalog(Firma, Tip, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPutniVozila_I_Teratna_GetNextNalog(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndPutniVozila_I_Teratna_GetNextNalog
            ' Blocks until the call completes if it has not already, then returns the string.
            Return MyBase.Channel.EndPutniVozila_I_Teratna_GetNextNalog(result)
        End Function
        
        Private Function OnBeginPutniVozila_I_Teratna_GetNextNalog(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            ' Tip was boxed as a Byte and is unboxed here. If another numeric type were packed,
            ' CType would convert it at run time and throw OverflowException for a value outside 0
            ' to 255, such as 300.
            Dim Tip As Byte = CType(inValues(1),Byte)
            Return Me.BeginPutniVozila_I_Teratna_GetNextNalog(Firma, Tip, callback, asyncState)
        End Function
        
        Private Function OnEndPutniVozila_I_Teratna_GetNextNalog(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndPutniVozila_I_Teratna_GetNextNalog(result)
            ' Places the single reply string at index 0; this operation has no message output.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnPutniVozila_I_Teratna_GetNextNalogCompleted(ByVal state As Object)
            ' Uses the backing field of PutniVozila_I_Teratna_GetNextNalogCompleted to skip
            ' building args when nobody listens.
            If (Not (Me.PutniVozila_I_Teratna_GetNextNalogCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent PutniVozila_I_Teratna_GetNextNalogCompleted(Me, New PutniVozila_I_Teratna_GetNextNalogCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Sub PutniVozila_I_Teratna_GetNextNalogAsync(ByVal Firma As String, ByVal Tip As Byte)
            ' Passes Nothing as userState; Tip keeps its Byte type through the call chain.
            Me.PutniVozila_I_Teratna_GetNextNalogAsync(Firma, Tip, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub PutniVozila_I_Teratna_GetNextNalogAsync(ByVal Firma As String, ByVal Tip As Byte, ByVal userState As Object)
            ' The delegate fields are per client and filled on the first call only.
            If (Me.onBeginPutniVozila_I_Teratna_GetNextNalogDelegate Is Nothing) Then
                Me.onBeginPutniVozila_I_Teratna_GetNextNalogDelegate = AddressOf Me.OnBeginPutniVozila_I_Teratna_GetNextNalog
            End If
            If (Me.onEndPutniVozila_I_Teratna_GetNextNalogDelegate Is Nothing) Then
                Me.onEndPutniVozila_I_Teratna_GetNextNalogDelegate = AddressOf Me.OnEndPutniVozila_I_Teratna_GetNextNalog
            End If
            If (Me.onPutniVozila_I_Teratna_GetNextNalogCompletedDelegate Is Nothing) Then
                Me.onPutniVozila_I_Teratna_GetNextNalogCompletedDelegate = AddressOf Me.OnPutniVozila_I_Teratna_GetNextNalogCompleted
            End If
            ' For example, Firma "A" and Tip 2 pack as {"A", CByte(2)}, which
            ' OnBeginPutniVozila_I_Teratna_GetNextNalog reads back at indexes 0 and 1.
            Me.InvokeAsync(Me.onBeginPutniVozila_I_Teratna_GetNextNalogDelegate, New Object() {Firma, Tip}, Me.onEndPutniVozila_I_Teratna_GetNextNalogDelegate, Me.onPutniVozila_I_Teratna_GetNextNalogCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function PutniTeretni_Brisi(ByVal Firma As String, ByVal Broj As String) As String Implements LineWin.CloudAlati.ICloudAlati.PutniTeretni_Brisi
            ' Has the same shape as PutniVozila_Brisi but targets the PutniTeretni_Brisi operation
            ' of the contract; it blocks until the reply string arrives.
            Return MyBase.Channel.PutniTeretni_Brisi(Firma, Broj)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPutniTeretni_Brisi(ByVal Firma As String, ByVal Broj As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginPutniTeretni_Brisi
            ' The channel runs callback when the reply arrives; the string itself is read through
            ' EndPutniTeretni_Brisi.
            Return MyBase.Channel.BeginPutniTeretni_Brisi(Firma, Broj, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPutniTeretni_Brisi(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndPutniTeretni_Brisi
            ' Returns the reply string or rethrows the call's error, blocking until completion if
            ' needed.
            Return MyBase.Channel.EndPutniTeretni_Brisi(result)
        End Function
        
        Private Function OnBeginPutniTeretni_Brisi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            ' Index 1 is Broj, matching {Firma, Broj} in PutniTeretni_BrisiAsync; both are plain
            ' strings, so a swapped order would go unnoticed.
            Dim Broj As String = CType(inValues(1),String)
            Return Me.BeginPutniTeretni_Brisi(Firma, Broj, callback, asyncState)
        End Function
        
        Private Function OnEndPutniTeretni_Brisi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndPutniTeretni_Brisi(result)
            ' Builds a one-element result array holding the reply string.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnPutniTeretni_BrisiCompleted(ByVal state As Object)
            ' Without an attached PutniTeretni_BrisiCompleted handler, the reply string is
            ' discarded.
            If (Not (Me.PutniTeretni_BrisiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent PutniTeretni_BrisiCompleted(Me, New PutniTeretni_BrisiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Sub PutniTeretni_BrisiAsync(ByVal Firma As String, ByVal Broj As String)
            ' Passes Nothing as userState, so e.UserState will be Nothing in the handler.
            Me.PutniTeretni_BrisiAsync(Firma, Broj, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub PutniTeretni_BrisiAsync(ByVal Firma As String, ByVal Broj As String, ByVal userState As Object)
            ' The first call on this client creates the three delegates; later calls reuse them.
            If (Me.onBeginPutniTeretni_BrisiDelegate Is Nothing) Then
                Me.onBeginPutniTeretni_BrisiDelegate = AddressOf Me.OnBeginPutniTeretni_Brisi
            End If
            If (Me.onEndPutniTeretni_BrisiDelegate Is Nothing) Then
                Me.onEndPutniTeretni_BrisiDelegate = AddressOf Me.OnEndPutniTeretni_Brisi
            End If
            If (Me.onPutniTeretni_BrisiCompletedDelegate Is Nothing) Then
                Me.onPutniTeretni_BrisiCompletedDelegate = AddressOf Me.OnPutniTeretni_BrisiCompleted
            End If
            ' Returns at once; the reply arrives through PutniTeretni_BrisiCompleted.
            Me.InvokeAsync(Me.onBeginPutniTeretni_BrisiDelegate, New Object() {Firma, Broj}, Me.onEndPutniTeretni_BrisiDelegate, Me.onPutniTeretni_BrisiCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function PutniTeretni_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByRef sMessage As String) As String Implements LineWin.CloudAlati.ICloudAlati.PutniTeretni_Snimi
            ' Has the same shape as PutniVozila_Snimi but targets PutniTeretni_Snimi. DS is
            ' serialized into the request, and sMessage is overwritten from the reply.
            Return MyBase.Channel.PutniTeretni_Snimi(Firma, isNew, DS, sMessage)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPutniTeretni_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginPutniTeretni_Snimi
            ' The message from the reply is read through EndPutniTeretni_Snimi's ByRef parameter.
            Return MyBase.Channel.BeginPutniTeretni_Snimi(Firma, isNew, DS, sMessage, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPutniTeretni_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndPutniTeretni_Snimi
            ' Fills sMessage and returns the reply string, blocking until the call completes if
            ' needed.
            Return MyBase.Channel.EndPutniTeretni_Snimi(sMessage, result)
        End Function
        
        Private Function OnBeginPutniTeretni_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim isNew As Boolean = CType(inValues(1),Boolean)
            Dim DS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            ' Reads index 3 as the input message; indexes 0 to 2 are Firma, isNew and DS, in the
            ' same layout as OnBeginPutniVozila_Snimi.
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginPutniTeretni_Snimi(Firma, isNew, DS, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndPutniTeretni_Snimi(ByVal result As System.IAsyncResult) As Object()
            ' Starts as Nothing, so only the message End writes back ends up in the results.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As String = Me.EndPutniTeretni_Snimi(sMessage, result)
            ' Puts the message at index 0 and the reply string at index 1 in the array given to
            ' PutniTeretni_SnimiCompletedEventArgs.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnPutniTeretni_SnimiCompleted(ByVal state As Object)
            ' Raises PutniTeretni_SnimiCompleted only when a handler is attached, passing on the
            ' results, error, cancel flag and user state.
            If (Not (Me.PutniTeretni_SnimiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent PutniTeretni_SnimiCompleted(Me, New PutniTeretni_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
