' Client proxy half of a WCF contract, ISolreRel, for a group of operations that each take a
' FirmaID and exchange a message string through sMessage. Each operation comes in three shapes: a
' blocking call on MyBase.Channel, a Begin/End pair on the same channel, and an event-based Async
' method built on ClientBase.InvokeAsync. In the event path, the Async method caches three
' delegates per operation on the client instance, and InvokeAsync passes a positional Object array
' to the OnBegin helper. When the channel finishes, InvokeAsync calls the OnEnd helper, which
' packs sMessage and the result into a new array, and then calls the OnCompleted helper, which
' raises the matching Completed event. The array order written in each Async method must equal the
' index order read back in its OnBegin helper.
Namespace SolreRel
    
    Partial Public Class SolreRelClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel)
        Implements LineWin.SolreRel.ISolreRel
        
        ''' <summary>
        ''' Run by InvokeAsync once a Snimi call finishes on the channel; it turns the ByRef message
        ''' and the Integer reply into the array that later reaches handlers as e.Results.
        ''' </summary>
        Private Function OnEndUgovoriOD_Snimi(ByVal result As System.IAsyncResult) As Object()
            ' Starts as the default for String, which is Nothing; EndUgovoriOD_Snimi then
            ' overwrites it through ByRef with the message carried by the reply.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            ' If the reply is a fault or the channel failed, the exception thrown here is caught
            ' by InvokeAsync and shows up as e.Error in the Completed event instead of reaching
            ' the code that started the call.
            Dim retVal As Integer = Me.EndUgovoriOD_Snimi(sMessage, result)
            ' Position matters: index 0 is the message and index 1 the Integer result, and this
            ' array is what the Completed event receives as e.Results.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' InvokeAsync posts this callback through the synchronization context captured when
        ''' UgovoriOD_SnimiAsync was called, so a call started on a UI thread raises its event on
        ''' that thread.
        ''' </summary>
        Private Sub OnUgovoriOD_SnimiCompleted(ByVal state As Object)
            ' UgovoriOD_SnimiCompletedEvent is the hidden delegate field Visual Basic keeps for
            ' the event; Nothing means no handler is attached, and the results are then dropped
            ' without building event arguments.
            If (Not (Me.UgovoriOD_SnimiCompletedEvent) Is Nothing) Then
                ' The state object InvokeAsync passes to this callback is an
                ' InvokeAsyncCompletedEventArgs, so the cast from Object holds.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the operation's own
                ' argument type so handlers get typed access; when the End call threw, Error holds
                ' the exception and Results carries no reply values.
                RaiseEvent UgovoriOD_SnimiCompleted(Me, New LineWin.SolreRel.UgovoriOD_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without a userState: Nothing is passed on, so handlers see e.UserState as
        ''' Nothing and cannot use it to tell overlapping Snimi calls apart.
        ''' </summary>
        Public Overloads Sub UgovoriOD_SnimiAsync(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal sMessage As String)
            Me.UgovoriOD_SnimiAsync(FirmaID, xDS, isNew, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts a Snimi call and returns at once; the outcome arrives only through
        ''' UgovoriOD_SnimiCompleted, so a handler has to be attached before the reply comes back
        ''' for the result to be seen.
        ''' </summary>
        Public Overloads Sub UgovoriOD_SnimiAsync(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal sMessage As String, ByVal userState As Object)
            ' The three delegates are created on first use and kept on this client instance, so
            ' later calls reuse them instead of allocating new delegate objects each time.
            If (Me.onBeginUgovoriOD_SnimiDelegate Is Nothing) Then
                Me.onBeginUgovoriOD_SnimiDelegate = AddressOf Me.OnBeginUgovoriOD_Snimi
            End If
            If (Me.onEndUgovoriOD_SnimiDelegate Is Nothing) Then
                Me.onEndUgovoriOD_SnimiDelegate = AddressOf Me.OnEndUgovoriOD_Snimi
            End If
            If (Me.onUgovoriOD_SnimiCompletedDelegate Is Nothing) Then
                Me.onUgovoriOD_SnimiCompletedDelegate = AddressOf Me.OnUgovoriOD_SnimiCompleted
            End If
            ' Values go into the array in the order FirmaID, xDS, isNew, sMessage and are read
            ' back by index, so a reordering here that is not matched in the begin helper swaps
            ' arguments or fails a cast. sMessage is sent only as the request value; the reply's
            ' message returns through e.Results.
            MyBase.InvokeAsync(Me.onBeginUgovoriOD_SnimiDelegate, New Object() {FirmaID, xDS, isNew, sMessage}, Me.onEndUgovoriOD_SnimiDelegate, Me.onUgovoriOD_SnimiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call: returns only when the service answers, with the Boolean reply as result
        ''' and sMessage overwritten by the reply's message; faults and communication failures are
        ''' thrown straight to the caller.
        ''' </summary>
        Public Function UgovoriOD_Kopiraj(ByVal FirmaID As String, ByVal xNizID As String, ByRef sMessage As String) As Boolean Implements LineWin.SolreRel.ISolreRel.UgovoriOD_Kopiraj
            Return MyBase.Channel.UgovoriOD_Kopiraj(FirmaID, xNizID, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half of the asynchronous pattern, hidden from default IntelliSense by the Advanced
        ''' attribute; the IAsyncResult it returns must be passed to EndUgovoriOD_Kopiraj to get the
        ''' result, and the reply's message is delivered by that End call, not here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUgovoriOD_Kopiraj(ByVal FirmaID As String, ByVal xNizID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginUgovoriOD_Kopiraj
            Return MyBase.Channel.BeginUgovoriOD_Kopiraj(FirmaID, xNizID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a Kopiraj call started by BeginUgovoriOD_Kopiraj; it waits if the call has not
        ''' finished yet, rethrows any failure from the channel and writes the reply's message into
        ''' sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUgovoriOD_Kopiraj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements LineWin.SolreRel.ISolreRel.EndUgovoriOD_Kopiraj
            Return MyBase.Channel.EndUgovoriOD_Kopiraj(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Called by InvokeAsync with the array built in UgovoriOD_KopirajAsync: index 0 is
        ''' FirmaID, 1 is xNizID, 2 is the outgoing message.
        ''' </summary>
        Private Function OnBeginUgovoriOD_Kopiraj(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xNizID As String = CType(inValues(1),String)
            ' Casting a Nothing entry to String yields Nothing rather than an error, so an empty
            ' slot simply sends no message.
            Dim sMessage As String = CType(inValues(2),String)
            ' The callback and asyncState come from InvokeAsync and are passed on unchanged, so
            ' completion on the channel runs InvokeAsync's own callback, which in turn calls
            ' OnEndUgovoriOD_Kopiraj.
            Return Me.BeginUgovoriOD_Kopiraj(FirmaID, xNizID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the Kopiraj reply as an array with the message at index 0 and the Boolean
        ''' result at index 1, the layout handlers receive in e.Results.
        ''' </summary>
        Private Function OnEndUgovoriOD_Kopiraj(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            ' An exception from this End call is captured by InvokeAsync and reported as e.Error,
            ' not thrown to the code that started the call.
            Dim retVal As Boolean = Me.EndUgovoriOD_Kopiraj(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises UgovoriOD_KopirajCompleted on the context captured at the start of the call.
        ''' </summary>
        Private Sub OnUgovoriOD_KopirajCompleted(ByVal state As Object)
            ' With no handler attached nothing is raised and the reply is discarded.
            If (Not (Me.UgovoriOD_KopirajCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent UgovoriOD_KopirajCompleted(Me, New LineWin.SolreRel.UgovoriOD_KopirajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that passes Nothing as userState, so e.UserState is Nothing in the handler.
        ''' </summary>
        Public Overloads Sub UgovoriOD_KopirajAsync(ByVal FirmaID As String, ByVal xNizID As String, ByVal sMessage As String)
            Me.UgovoriOD_KopirajAsync(FirmaID, xNizID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start of a Kopiraj call: returns immediately, and the Boolean result, the
        ''' message or the error arrive later in UgovoriOD_KopirajCompleted.
        ''' </summary>
        Public Overloads Sub UgovoriOD_KopirajAsync(ByVal FirmaID As String, ByVal xNizID As String, ByVal sMessage As String, ByVal userState As Object)
            ' Delegates are created once per client instance and reused by every later Kopiraj
            ' call.
            If (Me.onBeginUgovoriOD_KopirajDelegate Is Nothing) Then
                Me.onBeginUgovoriOD_KopirajDelegate = AddressOf Me.OnBeginUgovoriOD_Kopiraj
            End If
            If (Me.onEndUgovoriOD_KopirajDelegate Is Nothing) Then
                Me.onEndUgovoriOD_KopirajDelegate = AddressOf Me.OnEndUgovoriOD_Kopiraj
            End If
            If (Me.onUgovoriOD_KopirajCompletedDelegate Is Nothing) Then
                Me.onUgovoriOD_KopirajCompletedDelegate = AddressOf Me.OnUgovoriOD_KopirajCompleted
            End If
            ' Array order FirmaID, xNizID, sMessage must match the indexes 0, 1, 2 read in
            ' OnBeginUgovoriOD_Kopiraj.
            MyBase.InvokeAsync(Me.onBeginUgovoriOD_KopirajDelegate, New Object() {FirmaID, xNizID, sMessage}, Me.onEndUgovoriOD_KopirajDelegate, Me.onUgovoriOD_KopirajCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking Brisi call returning the service's Boolean reply; sMessage is sent with the
        ''' request and replaced by the reply's message, and failures are thrown to the caller.
        ''' </summary>
        Public Function UgovoriOD_Brisi(ByVal FirmaID As String, ByVal xNizID As String, ByRef sMessage As String) As Boolean Implements LineWin.SolreRel.ISolreRel.UgovoriOD_Brisi
            Return MyBase.Channel.UgovoriOD_Brisi(FirmaID, xNizID, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half for Brisi; pair every call with exactly one EndUgovoriOD_Brisi on the
        ''' returned IAsyncResult to collect the result and the message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUgovoriOD_Brisi(ByVal FirmaID As String, ByVal xNizID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginUgovoriOD_Brisi
            Return MyBase.Channel.BeginUgovoriOD_Brisi(FirmaID, xNizID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the Brisi reply if needed, rethrows a fault or channel failure, and fills
        ''' sMessage from the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUgovoriOD_Brisi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements LineWin.SolreRel.ISolreRel.EndUgovoriOD_Brisi
            Return MyBase.Channel.EndUgovoriOD_Brisi(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the three values in the order UgovoriOD_BrisiAsync stored them and starts the
        ''' channel call with InvokeAsync's callback and state.
        ''' </summary>
        Private Function OnBeginUgovoriOD_Brisi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xNizID As String = CType(inValues(1),String)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginUgovoriOD_Brisi(FirmaID, xNizID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Runs after the channel completes; sMessage begins as Nothing and the End call fills it,
        ''' so a reply without a message leaves index 0 as Nothing.
        ''' </summary>
        Private Function OnEndUgovoriOD_Brisi(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Boolean = Me.EndUgovoriOD_Brisi(sMessage, result)
            ' Index 0 message, index 1 Boolean result; this is the array handlers read through
            ' e.Results.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnUgovoriOD_BrisiCompleted(ByVal state As Object)
            ' The hidden event field is Nothing while no handler is subscribed, so nothing is
            ' built or raised in that case.
            If (Not (Me.UgovoriOD_BrisiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                ' Error is set and Results carries no reply values when the End call threw;
                ' Cancelled and UserState are passed through as InvokeAsync reported them.
                RaiseEvent UgovoriOD_BrisiCompleted(Me, New LineWin.SolreRel.UgovoriOD_BrisiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload with no userState; Nothing is forwarded.
        ''' </summary>
        Public Overloads Sub UgovoriOD_BrisiAsync(ByVal FirmaID As String, ByVal xNizID As String, ByVal sMessage As String)
            Me.UgovoriOD_BrisiAsync(FirmaID, xNizID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts Brisi without blocking; results come only through UgovoriOD_BrisiCompleted.
        ''' </summary>
        Public Overloads Sub UgovoriOD_BrisiAsync(ByVal FirmaID As String, ByVal xNizID As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginUgovoriOD_BrisiDelegate Is Nothing) Then
                Me.onBeginUgovoriOD_BrisiDelegate = AddressOf Me.OnBeginUgovoriOD_Brisi
            End If
            If (Me.onEndUgovoriOD_BrisiDelegate Is Nothing) Then
                Me.onEndUgovoriOD_BrisiDelegate = AddressOf Me.OnEndUgovoriOD_Brisi
            End If
            If (Me.onUgovoriOD_BrisiCompletedDelegate Is Nothing) Then
                Me.onUgovoriOD_BrisiCompletedDelegate = AddressOf Me.OnUgovoriOD_BrisiCompleted
            End If
            ' FirmaID, xNizID and sMessage are packed at indexes 0 to 2, the same indexes
            ' OnBeginUgovoriOD_Brisi reads.
            MyBase.InvokeAsync(Me.onBeginUgovoriOD_BrisiDelegate, New Object() {FirmaID, xNizID, sMessage}, Me.onEndUgovoriOD_BrisiDelegate, Me.onUgovoriOD_BrisiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends FirmaID, the Byte Tip and sNiz and returns the DataSet from the
        ''' reply; sMessage is replaced by the reply's message.
        ''' </summary>
        Public Function UgovoriOD_PrintObrazaca(ByVal FirmaID As String, ByVal Tip As Byte, ByVal sNiz As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.UgovoriOD_PrintObrazaca
            Return MyBase.Channel.UgovoriOD_PrintObrazaca(FirmaID, Tip, sNiz, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half for PrintObrazaca; the DataSet and the message are obtained only by passing
        ''' the returned IAsyncResult to EndUgovoriOD_PrintObrazaca.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUgovoriOD_PrintObrazaca(ByVal FirmaID As String, ByVal Tip As Byte, ByVal sNiz As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginUgovoriOD_PrintObrazaca
            Return MyBase.Channel.BeginUgovoriOD_PrintObrazaca(FirmaID, Tip, sNiz, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the PrintObrazaca reply, rethrows failures and returns the DataSet while
        ''' writing the reply's message into sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUgovoriOD_PrintObrazaca(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndUgovoriOD_PrintObrazaca
            Return MyBase.Channel.EndUgovoriOD_PrintObrazaca(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads four positional values; this is the only operation here with a Byte argument, at
        ''' index 1.
        ''' </summary>
        Private Function OnBeginUgovoriOD_PrintObrazaca(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' The entry was boxed from a Byte in UgovoriOD_PrintObrazacaAsync; CType converts it
            ' back, and a Nothing entry would become 0.
            Dim Tip As Byte = CType(inValues(1),Byte)
            Dim sNiz As String = CType(inValues(2),String)
            Dim sMessage As String = CType(inValues(3),String)
            ' InvokeAsync's callback and state are forwarded so completion leads to
            ' OnEndUgovoriOD_PrintObrazaca.
            Return Me.BeginUgovoriOD_PrintObrazaca(FirmaID, Tip, sNiz, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the message at index 0 and the returned DataSet at index 1 for e.Results.
        ''' </summary>
        Private Function OnEndUgovoriOD_PrintObrazaca(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            ' A failure here is captured by InvokeAsync and surfaces as e.Error, in which case no
            ' DataSet reaches the handler.
            Dim retVal As System.Data.DataSet = Me.EndUgovoriOD_PrintObrazaca(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnUgovoriOD_PrintObrazacaCompleted(ByVal state As Object)
            ' Skips building arguments when UgovoriOD_PrintObrazacaCompleted has no subscribers.
            If (Not (Me.UgovoriOD_PrintObrazacaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent UgovoriOD_PrintObrazacaCompleted(Me, New LineWin.SolreRel.UgovoriOD_PrintObrazacaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub UgovoriOD_PrintObrazacaAsync(ByVal FirmaID As String, ByVal Tip As Byte, ByVal sNiz As String, ByVal sMessage As String)
            Me.UgovoriOD_PrintObrazacaAsync(FirmaID, Tip, sNiz, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start of PrintObrazaca; returns at once and delivers the DataSet or the
        ''' error through UgovoriOD_PrintObrazacaCompleted.
        ''' </summary>
        Public Overloads Sub UgovoriOD_PrintObrazacaAsync(ByVal FirmaID As String, ByVal Tip As Byte, ByVal sNiz As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginUgovoriOD_PrintObrazacaDelegate Is Nothing) Then
                Me.onBeginUgovoriOD_PrintObrazacaDelegate = AddressOf Me.OnBeginUgovoriOD_PrintObrazaca
            End If
            If (Me.onEndUgovoriOD_PrintObrazacaDelegate Is Nothing) Then
                Me.onEndUgovoriOD_PrintObrazacaDelegate = AddressOf Me.OnEndUgovoriOD_PrintObrazaca
            End If
            If (Me.onUgovoriOD_PrintObrazacaCompletedDelegate Is Nothing) Then
                Me.onUgovoriOD_PrintObrazacaCompletedDelegate = AddressOf Me.OnUgovoriOD_PrintObrazacaCompleted
            End If
            ' Array order FirmaID, Tip, sNiz, sMessage matches indexes 0 to 3 in
            ' OnBeginUgovoriOD_PrintObrazaca; Tip is boxed as a Byte here.
            MyBase.InvokeAsync(Me.onBeginUgovoriOD_PrintObrazacaDelegate, New Object() {FirmaID, Tip, sNiz, sMessage}, Me.onEndUgovoriOD_PrintObrazacaDelegate, Me.onUgovoriOD_PrintObrazacaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call sending FirmaID and xNiz and returning the reply's DataSet, with sMessage
        ''' replaced by the reply's message.
        ''' </summary>
        Public Function UgovoriOD_Specifikacija(ByVal FirmaID As String, ByVal xNiz As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.UgovoriOD_Specifikacija
            Return MyBase.Channel.UgovoriOD_Specifikacija(FirmaID, xNiz, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half for Specifikacija; the matching End call yields the DataSet and the message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUgovoriOD_Specifikacija(ByVal FirmaID As String, ByVal xNiz As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginUgovoriOD_Specifikacija
            Return MyBase.Channel.BeginUgovoriOD_Specifikacija(FirmaID, xNiz, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for completion if needed, rethrows any failure, and returns the DataSet while
        ''' filling sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUgovoriOD_Specifikacija(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndUgovoriOD_Specifikacija
            Return MyBase.Channel.EndUgovoriOD_Specifikacija(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Indexes 0, 1 and 2 hold FirmaID, xNiz and the outgoing message, as stored by
        ''' UgovoriOD_SpecifikacijaAsync.
        ''' </summary>
        Private Function OnBeginUgovoriOD_Specifikacija(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xNiz As String = CType(inValues(1),String)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginUgovoriOD_Specifikacija(FirmaID, xNiz, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage begins as Nothing and is overwritten by the End call before being packed at
        ''' index 0, ahead of the DataSet at index 1.
        ''' </summary>
        Private Function OnEndUgovoriOD_Specifikacija(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndUgovoriOD_Specifikacija(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnUgovoriOD_SpecifikacijaCompleted(ByVal state As Object)
            ' The hidden event field is Nothing when no handler is subscribed, and the reply is
            ' then dropped.
            If (Not (Me.UgovoriOD_SpecifikacijaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                ' Handlers read the DataSet and message through the typed argument built from
                ' e.Results; on failure Error is set instead.
                RaiseEvent UgovoriOD_SpecifikacijaCompleted(Me, New LineWin.SolreRel.UgovoriOD_SpecifikacijaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; Nothing is passed on.
        ''' </summary>
        Public Overloads Sub UgovoriOD_SpecifikacijaAsync(ByVal FirmaID As String, ByVal xNiz As String, ByVal sMessage As String)
            Me.UgovoriOD_SpecifikacijaAsync(FirmaID, xNiz, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts Specifikacija without blocking; the outcome arrives in
        ''' UgovoriOD_SpecifikacijaCompleted.
        ''' </summary>
        Public Overloads Sub UgovoriOD_SpecifikacijaAsync(ByVal FirmaID As String, ByVal xNiz As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginUgovoriOD_SpecifikacijaDelegate Is Nothing) Then
                Me.onBeginUgovoriOD_SpecifikacijaDelegate = AddressOf Me.OnBeginUgovoriOD_Specifikacija
            End If
            If (Me.onEndUgovoriOD_SpecifikacijaDelegate Is Nothing) Then
                Me.onEndUgovoriOD_SpecifikacijaDelegate = AddressOf Me.OnEndUgovoriOD_Specifikacija
            End If
            If (Me.onUgovoriOD_SpecifikacijaCompletedDelegate Is Nothing) Then
                Me.onUgovoriOD_SpecifikacijaCompletedDelegate = AddressOf Me.OnUgovoriOD_SpecifikacijaCompleted
            End If
            ' FirmaID, xNiz, sMessage at indexes 0 to 2, the order OnBeginUgovoriOD_Specifikacija
            ' reads.
            MyBase.InvokeAsync(Me.onBeginUgovoriOD_SpecifikacijaDelegate, New Object() {FirmaID, xNiz, sMessage}, Me.onEndUgovoriOD_SpecifikacijaDelegate, Me.onUgovoriOD_SpecifikacijaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same argument shape as UgovoriOD_Specifikacija but a separate service operation; blocks
        ''' until the DataSet reply arrives and replaces sMessage with the reply's message.
        ''' </summary>
        Public Function UgovoriOD_SpecifikacijaRS_DL2_Izvjestaj(ByVal FirmaID As String, ByVal xNiz As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.UgovoriOD_SpecifikacijaRS_DL2_Izvjestaj
            Return MyBase.Channel.UgovoriOD_SpecifikacijaRS_DL2_Izvjestaj(FirmaID, xNiz, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half for SpecifikacijaRS_DL2_Izvjestaj; collect the result with
        ''' EndUgovoriOD_SpecifikacijaRS_DL2_Izvjestaj on the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUgovoriOD_SpecifikacijaRS_DL2_Izvjestaj(ByVal FirmaID As String, ByVal xNiz As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginUgovoriOD_SpecifikacijaRS_DL2_Izvjestaj
            Return MyBase.Channel.BeginUgovoriOD_SpecifikacijaRS_DL2_Izvjestaj(FirmaID, xNiz, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if needed, rethrows failures, returns the DataSet and writes the reply's message
        ''' to sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUgovoriOD_SpecifikacijaRS_DL2_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndUgovoriOD_SpecifikacijaRS_DL2_Izvjestaj
            Return MyBase.Channel.EndUgovoriOD_SpecifikacijaRS_DL2_Izvjestaj(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks FirmaID, xNiz and sMessage from indexes 0 to 2 and starts the channel call with
        ''' InvokeAsync's callback and state.
        ''' </summary>
        Private Function OnBeginUgovoriOD_SpecifikacijaRS_DL2_Izvjestaj(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xNiz As String = CType(inValues(1),String)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginUgovoriOD_SpecifikacijaRS_DL2_Izvjestaj(FirmaID, xNiz, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds e.Results as message at index 0 and DataSet at index 1; an exception from the End
        ''' call becomes e.Error instead.
        ''' </summary>
        Private Function OnEndUgovoriOD_SpecifikacijaRS_DL2_Izvjestaj(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndUgovoriOD_SpecifikacijaRS_DL2_Izvjestaj(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnUgovoriOD_SpecifikacijaRS_DL2_IzvjestajCompleted(ByVal state As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.UgovoriOD_SpecifikacijaRS_DL2_IzvjestajCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent UgovoriOD_SpecifikacijaRS_DL2_IzvjestajCompleted(Me, New LineWin.SolreRel.UgovoriOD_SpecifikacijaRS_DL2_IzvjestajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub UgovoriOD_SpecifikacijaRS_DL2_IzvjestajAsync(ByVal FirmaID As String, ByVal xNiz As String, ByVal sMessage As String)
            Me.UgovoriOD_SpecifikacijaRS_DL2_IzvjestajAsync(FirmaID, xNiz, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start for SpecifikacijaRS_DL2_Izvjestaj; returns immediately and reports
        ''' through its Completed event.
        ''' </summary>
        Public Overloads Sub UgovoriOD_SpecifikacijaRS_DL2_IzvjestajAsync(ByVal FirmaID As String, ByVal xNiz As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginUgovoriOD_SpecifikacijaRS_DL2_IzvjestajDelegate Is Nothing) Then
                Me.onBeginUgovoriOD_SpecifikacijaRS_DL2_IzvjestajDelegate = AddressOf Me.OnBeginUgovoriOD_SpecifikacijaRS_DL2_Izvjestaj
            End If
            If (Me.onEndUgovoriOD_SpecifikacijaRS_DL2_IzvjestajDelegate Is Nothing) Then
                Me.onEndUgovoriOD_SpecifikacijaRS_DL2_IzvjestajDelegate = AddressOf Me.OnEndUgovoriOD_SpecifikacijaRS_DL2_Izvjestaj
            End If
            If (Me.onUgovoriOD_SpecifikacijaRS_DL2_IzvjestajCompletedDelegate Is Nothing) Then
                Me.onUgovoriOD_SpecifikacijaRS_DL2_IzvjestajCompletedDelegate = AddressOf Me.OnUgovoriOD_SpecifikacijaRS_DL2_IzvjestajCompleted
            End If
            ' Array order FirmaID, xNiz, sMessage must stay aligned with the indexes read in
            ' OnBeginUgovoriOD_SpecifikacijaRS_DL2_Izvjestaj.
            MyBase.InvokeAsync(Me.onBeginUgovoriOD_SpecifikacijaRS_DL2_IzvjestajDelegate, New Object() {FirmaID, xNiz, sMessage}, Me.onEndUgovoriOD_SpecifikacijaRS_DL2_IzvjestajDelegate, Me.onUgovoriOD_SpecifikacijaRS_DL2_IzvjestajCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call for SpecifikacijaRS_DL3_Izvjestaj with the same argument shape as the DL2
        ''' variant, returning the reply's DataSet and replacing sMessage.
        ''' </summary>
        Public Function UgovoriOD_SpecifikacijaRS_DL3_Izvjestaj(ByVal FirmaID As String, ByVal xNiz As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.UgovoriOD_SpecifikacijaRS_DL3_Izvjestaj
            Return MyBase.Channel.UgovoriOD_SpecifikacijaRS_DL3_Izvjestaj(FirmaID, xNiz, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half for SpecifikacijaRS_DL3_Izvjestaj; the DataSet and message come only from the
        ''' matching End call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUgovoriOD_SpecifikacijaRS_DL3_Izvjestaj(ByVal FirmaID As String, ByVal xNiz As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginUgovoriOD_SpecifikacijaRS_DL3_Izvjestaj
            Return MyBase.Channel.BeginUgovoriOD_SpecifikacijaRS_DL3_Izvjestaj(FirmaID, xNiz, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if needed, rethrows failures and fills sMessage from the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUgovoriOD_SpecifikacijaRS_DL3_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndUgovoriOD_SpecifikacijaRS_DL3_Izvjestaj
            Return MyBase.Channel.EndUgovoriOD_SpecifikacijaRS_DL3_Izvjestaj(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads the three values InvokeAsync received from
        ''' UgovoriOD_SpecifikacijaRS_DL3_IzvjestajAsync, by position.
        ''' </summary>
        Private Function OnBeginUgovoriOD_SpecifikacijaRS_DL3_Izvjestaj(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xNiz As String = CType(inValues(1),String)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginUgovoriOD_SpecifikacijaRS_DL3_Izvjestaj(FirmaID, xNiz, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the message at index 0 and the DataSet at index 1; failures from the End call
        ''' reach handlers as e.Error.
        ''' </summary>
        Private Function OnEndUgovoriOD_SpecifikacijaRS_DL3_Izvjestaj(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndUgovoriOD_SpecifikacijaRS_DL3_Izvjestaj(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnUgovoriOD_SpecifikacijaRS_DL3_IzvjestajCompleted(ByVal state As Object)
            ' Skips the event when no handler is subscribed.
            If (Not (Me.UgovoriOD_SpecifikacijaRS_DL3_IzvjestajCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent UgovoriOD_SpecifikacijaRS_DL3_IzvjestajCompleted(Me, New LineWin.SolreRel.UgovoriOD_SpecifikacijaRS_DL3_IzvjestajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload passing Nothing as userState.
        ''' </summary>
        Public Overloads Sub UgovoriOD_SpecifikacijaRS_DL3_IzvjestajAsync(ByVal FirmaID As String, ByVal xNiz As String, ByVal sMessage As String)
            Me.UgovoriOD_SpecifikacijaRS_DL3_IzvjestajAsync(FirmaID, xNiz, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts SpecifikacijaRS_DL3_Izvjestaj without blocking; the delegates are created once
        ''' per client instance and reused.
        ''' </summary>
        Public Overloads Sub UgovoriOD_SpecifikacijaRS_DL3_IzvjestajAsync(ByVal FirmaID As String, ByVal xNiz As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginUgovoriOD_SpecifikacijaRS_DL3_IzvjestajDelegate Is Nothing) Then
                Me.onBeginUgovoriOD_SpecifikacijaRS_DL3_IzvjestajDelegate = AddressOf Me.OnBeginUgovoriOD_SpecifikacijaRS_DL3_Izvjestaj
            End If
            If (Me.onEndUgovoriOD_SpecifikacijaRS_DL3_IzvjestajDelegate Is Nothing) Then
                Me.onEndUgovoriOD_SpecifikacijaRS_DL3_IzvjestajDelegate = AddressOf Me.OnEndUgovoriOD_SpecifikacijaRS_DL3_Izvjestaj
            End If
            If (Me.onUgovoriOD_SpecifikacijaRS_DL3_IzvjestajCompletedDelegate Is Nothing) Then
                Me.onUgovoriOD_SpecifikacijaRS_DL3_IzvjestajCompletedDelegate = AddressOf Me.OnUgovoriOD_SpecifikacijaRS_DL3_IzvjestajCompleted
            End If
            ' FirmaID, xNiz, sMessage at indexes 0 to 2, matching
            ' OnBeginUgovoriOD_SpecifikacijaRS_DL3_Izvjestaj.
            MyBase.InvokeAsync(Me.onBeginUgovoriOD_SpecifikacijaRS_DL3_IzvjestajDelegate, New Object() {FirmaID, xNiz, sMessage}, Me.onEndUgovoriOD_SpecifikacijaRS_DL3_IzvjestajDelegate, Me.onUgovoriOD_SpecifikacijaRS_DL3_IzvjestajCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with the widest argument list here: FirmaID, two Integer bounds,
        ''' JedanRadnik and the Boolean AUG; returns the reply's DataSet and replaces sMessage with
        ''' the reply's message.
        ''' </summary>
        Public Function UgovoriOD_GodisnjiFBH(ByVal FirmaID As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal JedanRadnik As String, ByVal AUG As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.UgovoriOD_GodisnjiFBH
            Return MyBase.Channel.UgovoriOD_GodisnjiFBH(FirmaID, GodinaMjesecOd, GodinaMjesecDo, JedanRadnik, AUG, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half for GodisnjiFBH; the IAsyncResult must be passed to EndUgovoriOD_GodisnjiFBH
        ''' to obtain the DataSet and message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUgovoriOD_GodisnjiFBH(ByVal FirmaID As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal JedanRadnik As String, ByVal AUG As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginUgovoriOD_GodisnjiFBH
            Return MyBase.Channel.BeginUgovoriOD_GodisnjiFBH(FirmaID, GodinaMjesecOd, GodinaMjesecDo, JedanRadnik, AUG, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the GodisnjiFBH reply if needed, rethrows failures and writes the reply's
        ''' message to sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUgovoriOD_GodisnjiFBH(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndUgovoriOD_GodisnjiFBH
            Return MyBase.Channel.EndUgovoriOD_GodisnjiFBH(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks six positional values; the Integer and Boolean entries are boxed in the array
        ''' and converted back by CType.
        ''' </summary>
        Private Function OnBeginUgovoriOD_GodisnjiFBH(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' CType on a Nothing entry yields 0 for Integer and False for Boolean rather than an
            ' error, so a missing slot would silently send 0 or False.
            Dim GodinaMjesecOd As Integer = CType(inValues(1),Integer)
            Dim GodinaMjesecDo As Integer = CType(inValues(2),Integer)
            Dim JedanRadnik As String = CType(inValues(3),String)
            Dim AUG As Boolean = CType(inValues(4),Boolean)
            Dim sMessage As String = CType(inValues(5),String)
            ' Forwards InvokeAsync's callback and state so completion is routed back through
            ' InvokeAsync.
            Return Me.BeginUgovoriOD_GodisnjiFBH(FirmaID, GodinaMjesecOd, GodinaMjesecDo, JedanRadnik, AUG, sMessage, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
