' Wraps the VOL-prefixed ISolreRel service operations so callers can use each one in three ways: a
' blocking call, a Begin/End pair, or an event-based XxxAsync call. The blocking and Begin/End
' members simply forward to the base class Channel. Each XxxAsync method caches three delegates in
' instance fields on first use. It hands them, with the arguments boxed into an Object array, to
' ClientBase.InvokeAsync. InvokeAsync calls the OnBegin delegate, which unpacks that array by
' position, then the OnEnd delegate, which packs the outputs into a new array, and finally the
' On...Completed delegate, which raises the matching Completed event.
Namespace SolreRel
    
    Partial Public Class SolreRelClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel)
        Implements LineWin.SolreRel.ISolreRel
        
        ''' <summary>
        ''' Convenience overload that starts the call with no user state, so e.UserState in the
        ''' completion event will be Nothing and cannot tell this request apart from others started
        ''' the same way.
        ''' </summary>
        Public Sub VOL_PopulateGridZagAsync(ByVal FirmaID As String, ByVal Jezik As String)
            Me.VOL_PopulateGridZagAsync(FirmaID, Jezik, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns as soon as the request is handed to InvokeAsync; the outcome arrives later
        ''' through the completion callback, never as a return value.
        ''' </summary>
        Public Sub VOL_PopulateGridZagAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal userState As Object)
            ' Each callback is created only on first use and kept in its field, so later calls
            ' reuse the same delegate instances instead of allocating new ones.
            If (Me.onBeginVOL_PopulateGridZagDelegate Is Nothing) Then
                Me.onBeginVOL_PopulateGridZagDelegate = AddressOf Me.OnBeginVOL_PopulateGridZag
            End If
            If (Me.onEndVOL_PopulateGridZagDelegate Is Nothing) Then
                Me.onEndVOL_PopulateGridZagDelegate = AddressOf Me.OnEndVOL_PopulateGridZag
            End If
            If (Me.onVOL_PopulateGridZagCompletedDelegate Is Nothing) Then
                Me.onVOL_PopulateGridZagCompletedDelegate = AddressOf Me.OnVOL_PopulateGridZagCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context together with userState,
            ' so the completion callback, and the event it raises, is posted back to that context
            ' (for example a UI thread) rather than run on the thread that finished the I/O.
            MyBase.InvokeAsync(Me.onBeginVOL_PopulateGridZagDelegate, New Object() {FirmaID, Jezik}, Me.onEndVOL_PopulateGridZagDelegate, Me.onVOL_PopulateGridZagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call: waits on the channel until the service returns the DataSet; any service
        ''' or communication error surfaces here as an exception.
        ''' </summary>
        Public Function VOL_PopulateGridSta(ByVal FirmaID As String, ByVal ZagID As Integer) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.VOL_PopulateGridSta
            Return MyBase.Channel.VOL_PopulateGridSta(FirmaID, ZagID)
        End Function
        
        ''' <summary>
        ''' The attribute only affects how editors list this member. The caller must pass the
        ''' returned IAsyncResult to EndVOL_PopulateGridSta to obtain the DataSet or the exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginVOL_PopulateGridSta(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginVOL_PopulateGridSta
            Return MyBase.Channel.BeginVOL_PopulateGridSta(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call begun by BeginVOL_PopulateGridSta has finished, if it has not
        ''' already, then returns its DataSet or rethrows the error it produced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndVOL_PopulateGridSta(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndVOL_PopulateGridSta
            Return MyBase.Channel.EndVOL_PopulateGridSta(result)
        End Function
        
        ''' <summary>
        ''' Called by InvokeAsync with the array built in VOL_PopulateGridStaAsync: index 0 is
        ''' FirmaID and index 1 is ZagID. Reordering one side without the other would feed ZagID a
        ''' value meant for FirmaID.
        ''' </summary>
        Private Function OnBeginVOL_PopulateGridSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginVOL_PopulateGridSta(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single DataSet in a one-element array; InvokeAsync hands this array on as
        ''' e.Results, and VOL_PopulateGridStaCompletedEventArgs receives it unchanged.
        ''' </summary>
        Private Function OnEndVOL_PopulateGridSta(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndVOL_PopulateGridSta(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs on the context captured by InvokeAsync; the state argument is the
        ''' InvokeAsyncCompletedEventArgs the base class built, which is why it is cast without a
        ''' type check.
        ''' </summary>
        Private Sub OnVOL_PopulateGridStaCompleted(ByVal state As Object)
            ' VOL_PopulateGridStaCompletedEvent is the backing field VB declares implicitly for
            ' the event; testing it skips building event args when nobody has subscribed.
            If (Not (Me.VOL_PopulateGridStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed args; when the
                ' call failed, Error is set and Results may be Nothing, so handlers should check
                ' Error before reading the result.
                RaiseEvent VOL_PopulateGridStaCompleted(Me, New VOL_PopulateGridStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Because userState is Nothing, a handler shared by several concurrent calls has no way to
        ''' match the event to this particular request.
        ''' </summary>
        Public Sub VOL_PopulateGridStaAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            Me.VOL_PopulateGridStaAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The array {FirmaID, ZagID} is the only route by which the arguments reach
        ''' OnBeginVOL_PopulateGridSta, so its element order is part of the contract between the two
        ''' methods.
        ''' </summary>
        Public Sub VOL_PopulateGridStaAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            If (Me.onBeginVOL_PopulateGridStaDelegate Is Nothing) Then
                Me.onBeginVOL_PopulateGridStaDelegate = AddressOf Me.OnBeginVOL_PopulateGridSta
            End If
            If (Me.onEndVOL_PopulateGridStaDelegate Is Nothing) Then
                Me.onEndVOL_PopulateGridStaDelegate = AddressOf Me.OnEndVOL_PopulateGridSta
            End If
            If (Me.onVOL_PopulateGridStaCompletedDelegate Is Nothing) Then
                Me.onVOL_PopulateGridStaCompletedDelegate = AddressOf Me.OnVOL_PopulateGridStaCompleted
            End If
            ' Errors thrown by either the begin or the end step are caught by InvokeAsync and
            ' delivered as e.Error in the completion event instead of propagating to this caller.
            MyBase.InvokeAsync(Me.onBeginVOL_PopulateGridStaDelegate, New Object() {FirmaID, ZagID}, Me.onEndVOL_PopulateGridStaDelegate, Me.onVOL_PopulateGridStaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form. Besides the Integer result, the service fills sMessage through the ByRef
        ''' parameter, so the caller's variable is overwritten with whatever text the service
        ''' returns.
        ''' </summary>
        Public Function VOL_SnimiZag(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Osnovica As Decimal, ByVal NezPosto As Decimal, ByVal PIOIznos As Decimal, ByVal KontoObPIO As String, ByVal KontoTrPIO As String, ByVal KontoObNez As String, ByVal KontoTrNez As String, ByVal TOIznos As Decimal, ByVal PRIznos As Decimal, ByVal KontoObTO As String, ByVal KontoTrTO As String, ByVal KontoObPR As String, ByVal KontoTrPR As String, ByRef sMessage As String) As Integer Implements LineWin.SolreRel.ISolreRel.VOL_SnimiZag
            Return MyBase.Channel.VOL_SnimiZag(FirmaID, ZagID, Godina, Mjesec, Osnovica, NezPosto, PIOIznos, KontoObPIO, KontoTrPIO, KontoObNez, KontoTrNez, TOIznos, PRIznos, KontoObTO, KontoTrTO, KontoObPR, KontoTrPR, sMessage)
        End Function
        
        ''' <summary>
        ''' sMessage is ByRef here too, but the message produced by the service is read back through
        ''' the ByRef sMessage of EndVOL_SnimiZag, not from this call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginVOL_SnimiZag(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Osnovica As Decimal, ByVal NezPosto As Decimal, ByVal PIOIznos As Decimal, ByVal KontoObPIO As String, ByVal KontoTrPIO As String, ByVal KontoObNez As String, ByVal KontoTrNez As String, ByVal TOIznos As Decimal, ByVal PRIznos As Decimal, ByVal KontoObTO As String, ByVal KontoTrTO As String, ByVal KontoObPR As String, ByVal KontoTrPR As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginVOL_SnimiZag
            Return MyBase.Channel.BeginVOL_SnimiZag(FirmaID, ZagID, Godina, Mjesec, Osnovica, NezPosto, PIOIznos, KontoObPIO, KontoTrPIO, KontoObNez, KontoTrNez, TOIznos, PRIznos, KontoObTO, KontoTrTO, KontoObPR, KontoTrPR, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage comes before the IAsyncResult in this signature; it receives the service's
        ''' message, while the function result is the Integer result of the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndVOL_SnimiZag(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.SolreRel.ISolreRel.EndVOL_SnimiZag
            Return MyBase.Channel.EndVOL_SnimiZag(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the 18-element array from VOL_SnimiZagAsync strictly by position, indices 0
        ''' through 17 in parameter-list order; adding or moving a parameter means changing the
        ''' array literal and these indices together.
        ''' </summary>
        Private Function OnBeginVOL_SnimiZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Godina As Integer = CType(inValues(2),Integer)
            Dim Mjesec As Integer = CType(inValues(3),Integer)
            Dim Osnovica As Decimal = CType(inValues(4),Decimal)
            Dim NezPosto As Decimal = CType(inValues(5),Decimal)
            Dim PIOIznos As Decimal = CType(inValues(6),Decimal)
            Dim KontoObPIO As String = CType(inValues(7),String)
            Dim KontoTrPIO As String = CType(inValues(8),String)
            Dim KontoObNez As String = CType(inValues(9),String)
            Dim KontoTrNez As String = CType(inValues(10),String)
            ' Indices 11 and 12 come after the four Konto strings at 7 to 10, so the array
            ' alternates between Decimal and String groups; a shift by one would make CType
            ' convert a Konto string into a Decimal.
            Dim TOIznos As Decimal = CType(inValues(11),Decimal)
            Dim PRIznos As Decimal = CType(inValues(12),Decimal)
            Dim KontoObTO As String = CType(inValues(13),String)
            Dim KontoTrTO As String = CType(inValues(14),String)
            Dim KontoObPR As String = CType(inValues(15),String)
            Dim KontoTrPR As String = CType(inValues(16),String)
            ' The last slot, index 17, carries the caller's initial sMessage; the local is passed
            ' ByRef below, but nothing is written back into inValues.
            Dim sMessage As String = CType(inValues(17),String)
            Return Me.BeginVOL_SnimiZag(FirmaID, ZagID, Godina, Mjesec, Osnovica, NezPosto, PIOIznos, KontoObPIO, KontoTrPIO, KontoObNez, KontoTrNez, TOIznos, PRIznos, KontoObTO, KontoTrTO, KontoObPR, KontoTrPR, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the outputs in the fixed order {sMessage, retVal}: index 0 is the message and
        ''' index 1 the Integer. VOL_SnimiZagCompletedEventArgs gets this array as Results, so the
        ''' order must match how that class reads it.
        ''' </summary>
        Private Function OnEndVOL_SnimiZag(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization(Of String) yields the String default, Nothing; the
            ' variable only needs a definite value before being passed ByRef, and EndVOL_SnimiZag
            ' replaces it.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As Integer = Me.EndVOL_SnimiZag(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' The two-element Results array from OnEndVOL_SnimiZag travels inside e to the typed event
        ''' args; with no handler attached, those results are dropped.
        ''' </summary>
        Private Sub OnVOL_SnimiZagCompleted(ByVal state As Object)
            If (Not (Me.VOL_SnimiZagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent VOL_SnimiZagCompleted(Me, New VOL_SnimiZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sMessage is ByVal in this form, so unlike the blocking VOL_SnimiZag the caller's
        ''' variable is never updated; the message from the service has to be read from the
        ''' completion event.
        ''' </summary>
        Public Sub VOL_SnimiZagAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Osnovica As Decimal, ByVal NezPosto As Decimal, ByVal PIOIznos As Decimal, ByVal KontoObPIO As String, ByVal KontoTrPIO As String, ByVal KontoObNez As String, ByVal KontoTrNez As String, ByVal TOIznos As Decimal, ByVal PRIznos As Decimal, ByVal KontoObTO As String, ByVal KontoTrTO As String, ByVal KontoObPR As String, ByVal KontoTrPR As String, ByVal sMessage As String)
            Me.VOL_SnimiZagAsync(FirmaID, ZagID, Godina, Mjesec, Osnovica, NezPosto, PIOIznos, KontoObPIO, KontoTrPIO, KontoObNez, KontoTrNez, TOIznos, PRIznos, KontoObTO, KontoTrTO, KontoObPR, KontoTrPR, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Boxes all 18 arguments, Integers and Decimals included, into one Object array;
        ''' OnBeginVOL_SnimiZag casts them back, so each value's position here must equal its index
        ''' there.
        ''' </summary>
        Public Sub VOL_SnimiZagAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Osnovica As Decimal, ByVal NezPosto As Decimal, ByVal PIOIznos As Decimal, ByVal KontoObPIO As String, ByVal KontoTrPIO As String, ByVal KontoObNez As String, ByVal KontoTrNez As String, ByVal TOIznos As Decimal, ByVal PRIznos As Decimal, ByVal KontoObTO As String, ByVal KontoTrTO As String, ByVal KontoObPR As String, ByVal KontoTrPR As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginVOL_SnimiZagDelegate Is Nothing) Then
                Me.onBeginVOL_SnimiZagDelegate = AddressOf Me.OnBeginVOL_SnimiZag
            End If
            If (Me.onEndVOL_SnimiZagDelegate Is Nothing) Then
                Me.onEndVOL_SnimiZagDelegate = AddressOf Me.OnEndVOL_SnimiZag
            End If
            If (Me.onVOL_SnimiZagCompletedDelegate Is Nothing) Then
                Me.onVOL_SnimiZagCompletedDelegate = AddressOf Me.OnVOL_SnimiZagCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginVOL_SnimiZagDelegate, New Object() {FirmaID, ZagID, Godina, Mjesec, Osnovica, NezPosto, PIOIznos, KontoObPIO, KontoTrPIO, KontoObNez, KontoTrNez, TOIznos, PRIznos, KontoObTO, KontoTrTO, KontoObPR, KontoTrPR, sMessage}, Me.onEndVOL_SnimiZagDelegate, Me.onVOL_SnimiZagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with eleven arguments; as with VOL_SnimiZag, the Integer return comes back
        ''' together with sMessage, which the service overwrites through ByRef.
        ''' </summary>
        Public Function VOL_SnimiSta(ByVal FirmaID As String, ByVal StaID As Integer, ByVal ZagID As Integer, ByVal RadnikID As String, ByVal Osnovica As Decimal, ByVal NezPosto As Decimal, ByVal NezIznos As Decimal, ByVal PIOIznos As Decimal, ByVal TOiznos As Decimal, ByVal TRiznos As Decimal, ByRef sMessage As String) As Integer Implements LineWin.SolreRel.ISolreRel.VOL_SnimiSta
            Return MyBase.Channel.VOL_SnimiSta(FirmaID, StaID, ZagID, RadnikID, Osnovica, NezPosto, NezIznos, PIOIznos, TOiznos, TRiznos, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the channel's asynchronous VOL_SnimiSta; the IAsyncResult must later be passed to
        ''' EndVOL_SnimiSta, which is where the returned message and Integer become available.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginVOL_SnimiSta(ByVal FirmaID As String, ByVal StaID As Integer, ByVal ZagID As Integer, ByVal RadnikID As String, ByVal Osnovica As Decimal, ByVal NezPosto As Decimal, ByVal NezIznos As Decimal, ByVal PIOIznos As Decimal, ByVal TOiznos As Decimal, ByVal TRiznos As Decimal, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginVOL_SnimiSta
            Return MyBase.Channel.BeginVOL_SnimiSta(FirmaID, StaID, ZagID, RadnikID, Osnovica, NezPosto, NezIznos, PIOIznos, TOiznos, TRiznos, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the call if needed, then stores the service's message in sMessage and returns
        ''' the Integer; an error raised by the call is rethrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndVOL_SnimiSta(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.SolreRel.ISolreRel.EndVOL_SnimiSta
            Return MyBase.Channel.EndVOL_SnimiSta(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Mirrors the array in VOL_SnimiStaAsync: FirmaID at 0, StaID at 1, ZagID at 2, RadnikID
        ''' at 3, the six Decimal amounts at 4 to 9 and sMessage at 10. StaID and ZagID are both
        ''' Integers, so swapping them would convert without error and send the wrong identifiers.
        ''' </summary>
        Private Function OnBeginVOL_SnimiSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim StaID As Integer = CType(inValues(1),Integer)
            Dim ZagID As Integer = CType(inValues(2),Integer)
            Dim RadnikID As String = CType(inValues(3),String)
            Dim Osnovica As Decimal = CType(inValues(4),Decimal)
            Dim NezPosto As Decimal = CType(inValues(5),Decimal)
            Dim NezIznos As Decimal = CType(inValues(6),Decimal)
            Dim PIOIznos As Decimal = CType(inValues(7),Decimal)
            Dim TOiznos As Decimal = CType(inValues(8),Decimal)
            Dim TRiznos As Decimal = CType(inValues(9),Decimal)
            Dim sMessage As String = CType(inValues(10),String)
            Return Me.BeginVOL_SnimiSta(FirmaID, StaID, ZagID, RadnikID, Osnovica, NezPosto, NezIznos, PIOIznos, TOiznos, TRiznos, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns {sMessage, retVal} in the same message-first order as OnEndVOL_SnimiZag, for
        ''' VOL_SnimiStaCompletedEventArgs to receive as Results.
        ''' </summary>
        Private Function OnEndVOL_SnimiSta(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As Integer = Me.EndVOL_SnimiSta(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises VOL_SnimiStaCompleted only when at least one handler is attached; with no
        ''' subscribers, the message and Integer result of the call are discarded.
        ''' </summary>
        Private Sub OnVOL_SnimiStaCompleted(ByVal state As Object)
            If (Not (Me.VOL_SnimiStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent VOL_SnimiStaCompleted(Me, New VOL_SnimiStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing; sMessage is only an input in this form, and the message
        ''' produced by the service arrives in the event.
        ''' </summary>
        Public Sub VOL_SnimiStaAsync(ByVal FirmaID As String, ByVal StaID As Integer, ByVal ZagID As Integer, ByVal RadnikID As String, ByVal Osnovica As Decimal, ByVal NezPosto As Decimal, ByVal NezIznos As Decimal, ByVal PIOIznos As Decimal, ByVal TOiznos As Decimal, ByVal TRiznos As Decimal, ByVal sMessage As String)
            Me.VOL_SnimiStaAsync(FirmaID, StaID, ZagID, RadnikID, Osnovica, NezPosto, NezIznos, PIOIznos, TOiznos, TRiznos, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each cached delegate is initialised independently, so a field that is already set is
        ''' left as it is and reused across calls.
        ''' </summary>
        Public Sub VOL_SnimiStaAsync(ByVal FirmaID As String, ByVal StaID As Integer, ByVal ZagID As Integer, ByVal RadnikID As String, ByVal Osnovica As Decimal, ByVal NezPosto As Decimal, ByVal NezIznos As Decimal, ByVal PIOIznos As Decimal, ByVal TOiznos As Decimal, ByVal TRiznos As Decimal, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginVOL_SnimiStaDelegate Is Nothing) Then
                Me.onBeginVOL_SnimiStaDelegate = AddressOf Me.OnBeginVOL_SnimiSta
            End If
            If (Me.onEndVOL_SnimiStaDelegate Is Nothing) Then
                Me.onEndVOL_SnimiStaDelegate = AddressOf Me.OnEndVOL_SnimiSta
            End If
            If (Me.onVOL_SnimiStaCompletedDelegate Is Nothing) Then
                Me.onVOL_SnimiStaCompletedDelegate = AddressOf Me.OnVOL_SnimiStaCompleted
            End If
            ' The 11-element array here and the indices in OnBeginVOL_SnimiSta form one contract;
            ' for example, Osnovica sits at index 4 in both.
            MyBase.InvokeAsync(Me.onBeginVOL_SnimiStaDelegate, New Object() {FirmaID, StaID, ZagID, RadnikID, Osnovica, NezPosto, NezIznos, PIOIznos, TOiznos, TRiznos, sMessage}, Me.onEndVOL_SnimiStaDelegate, Me.onVOL_SnimiStaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking load by FirmaID and ZagID; the DataSet is returned exactly as the channel
        ''' produced it.
        ''' </summary>
        Public Function VOL_LoadZAG(ByVal FirmaID As String, ByVal ZagID As Integer) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.VOL_LoadZAG
            Return MyBase.Channel.VOL_LoadZAG(FirmaID, ZagID)
        End Function
        
        ''' <summary>
        ''' Begin half for VOL_LoadZAG; completing it requires EndVOL_LoadZAG with the returned
        ''' IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginVOL_LoadZAG(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginVOL_LoadZAG
            Return MyBase.Channel.BeginVOL_LoadZAG(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet of a call begun by BeginVOL_LoadZAG and rethrows any error from that
        ''' call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndVOL_LoadZAG(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndVOL_LoadZAG
            Return MyBase.Channel.EndVOL_LoadZAG(result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID from index 0 and ZagID from index 1, matching the {FirmaID, ZagID} array
        ''' built in VOL_LoadZAGAsync.
        ''' </summary>
        Private Function OnBeginVOL_LoadZAG(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginVOL_LoadZAG(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One-element result array; index 0 holds the DataSet that VOL_LoadZAGCompletedEventArgs
        ''' receives through e.Results.
        ''' </summary>
        Private Function OnEndVOL_LoadZAG(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndVOL_LoadZAG(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Converts the base-class completion args into VOL_LoadZAGCompletedEventArgs and raises
        ''' the event on the context captured when the call was queued.
        ''' </summary>
        Private Sub OnVOL_LoadZAGCompleted(ByVal state As Object)
            If (Not (Me.VOL_LoadZAGCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent VOL_LoadZAGCompleted(Me, New VOL_LoadZAGCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts VOL_LoadZAG with userState Nothing.
        ''' </summary>
        Public Sub VOL_LoadZAGAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            Me.VOL_LoadZAGAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Only the VOL_LoadZAG delegate fields are touched; each operation keeps its own three
        ''' fields, so calls to different operations never share callbacks.
        ''' </summary>
        Public Sub VOL_LoadZAGAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            If (Me.onBeginVOL_LoadZAGDelegate Is Nothing) Then
                Me.onBeginVOL_LoadZAGDelegate = AddressOf Me.OnBeginVOL_LoadZAG
            End If
            If (Me.onEndVOL_LoadZAGDelegate Is Nothing) Then
                Me.onEndVOL_LoadZAGDelegate = AddressOf Me.OnEndVOL_LoadZAG
            End If
            If (Me.onVOL_LoadZAGCompletedDelegate Is Nothing) Then
                Me.onVOL_LoadZAGCompletedDelegate = AddressOf Me.OnVOL_LoadZAGCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginVOL_LoadZAGDelegate, New Object() {FirmaID, ZagID}, Me.onEndVOL_LoadZAGDelegate, Me.onVOL_LoadZAGCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking load keyed by FirmaID and StaID rather than ZagID; returns the service's
        ''' DataSet.
        ''' </summary>
        Public Function VOL_LoadSTA(ByVal FirmaID As String, ByVal StaID As Integer) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.VOL_LoadSTA
            Return MyBase.Channel.VOL_LoadSTA(FirmaID, StaID)
        End Function
        
        ''' <summary>
        ''' Begin half for VOL_LoadSTA; finish it with EndVOL_LoadSTA and the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginVOL_LoadSTA(ByVal FirmaID As String, ByVal StaID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginVOL_LoadSTA
            Return MyBase.Channel.BeginVOL_LoadSTA(FirmaID, StaID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndVOL_LoadSTA(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndVOL_LoadSTA
            Return MyBase.Channel.EndVOL_LoadSTA(result)
        End Function
        
        ''' <summary>
        ''' Index 1 is StaID here, whereas the VOL_LoadZAG callbacks read ZagID from the same index;
        ''' both are Integers, so mixing up the delegates would not fail the cast.
        ''' </summary>
        Private Function OnBeginVOL_LoadSTA(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim StaID As Integer = CType(inValues(1),Integer)
            Return Me.BeginVOL_LoadSTA(FirmaID, StaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the DataSet at index 0 for VOL_LoadSTACompletedEventArgs.
        ''' </summary>
        Private Function OnEndVOL_LoadSTA(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndVOL_LoadSTA(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Skips all work when VOL_LoadSTACompleted has no handlers; otherwise copies the results,
        ''' error, cancel flag and user state from the base-class args into the typed args.
        ''' </summary>
        Private Sub OnVOL_LoadSTACompleted(ByVal state As Object)
            If (Not (Me.VOL_LoadSTACompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent VOL_LoadSTACompleted(Me, New VOL_LoadSTACompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No user state is attached, so e.UserState in VOL_LoadSTACompleted will be Nothing.
        ''' </summary>
        Public Sub VOL_LoadSTAAsync(ByVal FirmaID As String, ByVal StaID As Integer)
            Me.VOL_LoadSTAAsync(FirmaID, StaID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily caches the begin, end and completion delegates, then queues the call; it returns
        ''' before the service replies.
        ''' </summary>
        Public Sub VOL_LoadSTAAsync(ByVal FirmaID As String, ByVal StaID As Integer, ByVal userState As Object)
            If (Me.onBeginVOL_LoadSTADelegate Is Nothing) Then
                Me.onBeginVOL_LoadSTADelegate = AddressOf Me.OnBeginVOL_LoadSTA
            End If
            If (Me.onEndVOL_LoadSTADelegate Is Nothing) Then
                Me.onEndVOL_LoadSTADelegate = AddressOf Me.OnEndVOL_LoadSTA
            End If
            If (Me.onVOL_LoadSTACompletedDelegate Is Nothing) Then
                Me.onVOL_LoadSTACompletedDelegate = AddressOf Me.OnVOL_LoadSTACompleted
            End If
            MyBase.InvokeAsync(Me.onBeginVOL_LoadSTADelegate, New Object() {FirmaID, StaID}, Me.onEndVOL_LoadSTADelegate, Me.onVOL_LoadSTACompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with no return value: it either returns normally or throws.
        ''' </summary>
        Public Sub VOL_BrisiZAG(ByVal FirmaID As String, ByVal ZagID As Integer) Implements LineWin.SolreRel.ISolreRel.VOL_BrisiZAG
            MyBase.Channel.VOL_BrisiZAG(FirmaID, ZagID)
        End Sub
        
        ''' <summary>
        ''' Begin half of VOL_BrisiZAG; EndVOL_BrisiZAG must still be called with the returned
        ''' IAsyncResult to observe errors, even though nothing is returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginVOL_BrisiZAG(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginVOL_BrisiZAG
            Return MyBase.Channel.BeginVOL_BrisiZAG(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Its only job is to finish the call and rethrow any error that call produced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Sub EndVOL_BrisiZAG(ByVal result As System.IAsyncResult) Implements LineWin.SolreRel.ISolreRel.EndVOL_BrisiZAG
            MyBase.Channel.EndVOL_BrisiZAG(result)
        End Sub
        
        ''' <summary>
        ''' Reads FirmaID and ZagID back from indices 0 and 1 of the array built in
        ''' VOL_BrisiZAGAsync.
        ''' </summary>
        Private Function OnBeginVOL_BrisiZAG(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginVOL_BrisiZAG(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Calls EndVOL_BrisiZAG only to complete the call and surface exceptions; there are no
        ''' outputs to pack.
        ''' </summary>
        Private Function OnEndVOL_BrisiZAG(ByVal result As System.IAsyncResult) As Object()
            Me.EndVOL_BrisiZAG(result)
            ' Nothing instead of an array is enough here because OnVOL_BrisiZAGCompleted never
            ' reads e.Results.
            Return Nothing
        End Function
        
        Private Sub OnVOL_BrisiZAGCompleted(ByVal state As Object)
            If (Not (Me.VOL_BrisiZAGCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                ' Uses plain AsyncCompletedEventArgs because there is no result: handlers learn of
                ' success only from Error being Nothing and Cancelled being False.
                RaiseEvent VOL_BrisiZAGCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Queues VOL_BrisiZAG with userState Nothing.
        ''' </summary>
        Public Sub VOL_BrisiZAGAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            Me.VOL_BrisiZAGAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other XxxAsync methods, bound to the VOL_BrisiZAG
        ''' fields.
        ''' </summary>
        Public Sub VOL_BrisiZAGAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            If (Me.onBeginVOL_BrisiZAGDelegate Is Nothing) Then
                Me.onBeginVOL_BrisiZAGDelegate = AddressOf Me.OnBeginVOL_BrisiZAG
            End If
            If (Me.onEndVOL_BrisiZAGDelegate Is Nothing) Then
                Me.onEndVOL_BrisiZAGDelegate = AddressOf Me.OnEndVOL_BrisiZAG
            End If
            If (Me.onVOL_BrisiZAGCompletedDelegate Is Nothing) Then
                Me.onVOL_BrisiZAGCompletedDelegate = AddressOf Me.OnVOL_BrisiZAGCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginVOL_BrisiZAGDelegate, New Object() {FirmaID, ZagID}, Me.onEndVOL_BrisiZAGDelegate, Me.onVOL_BrisiZAGCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call; returns once the service has processed VOL_BrisiSTA, or throws if the
        ''' call fails.
        ''' </summary>
        Public Sub VOL_BrisiSTA(ByVal FirmaID As String, ByVal StaID As Integer) Implements LineWin.SolreRel.ISolreRel.VOL_BrisiSTA
            MyBase.Channel.VOL_BrisiSTA(FirmaID, StaID)
        End Sub
        
        ''' <summary>
        ''' Begin half of VOL_BrisiSTA; pair it with EndVOL_BrisiSTA to complete the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginVOL_BrisiSTA(ByVal FirmaID As String, ByVal StaID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginVOL_BrisiSTA
            Return MyBase.Channel.BeginVOL_BrisiSTA(FirmaID, StaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call and rethrows its error; there is nothing to return.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Sub EndVOL_BrisiSTA(ByVal result As System.IAsyncResult) Implements LineWin.SolreRel.ISolreRel.EndVOL_BrisiSTA
            MyBase.Channel.EndVOL_BrisiSTA(result)
        End Sub
        
        ''' <summary>
        ''' Reads FirmaID from index 0 and StaID from index 1 of inValues before starting the
        ''' channel call.
        ''' </summary>
        Private Function OnBeginVOL_BrisiSTA(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim StaID As Integer = CType(inValues(1),Integer)
            Return Me.BeginVOL_BrisiSTA(FirmaID, StaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing because there are no outputs; the completion callback builds its args
        ''' without e.Results.
        ''' </summary>
        Private Function OnEndVOL_BrisiSTA(ByVal result As System.IAsyncResult) As Object()
            Me.EndVOL_BrisiSTA(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Raises VOL_BrisiSTACompleted with AsyncCompletedEventArgs carrying only the error,
        ''' cancel flag and user state.
        ''' </summary>
        Private Sub OnVOL_BrisiSTACompleted(ByVal state As Object)
            If (Not (Me.VOL_BrisiSTACompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent VOL_BrisiSTACompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the three-argument form with Nothing, so e.UserState in
        ''' VOL_BrisiSTACompleted is Nothing for calls started here.
        ''' </summary>
        Public Overloads Sub VOL_BrisiSTAAsync(ByVal FirmaID As String, ByVal StaID As Integer)
            Me.VOL_BrisiSTAAsync(FirmaID, StaID, Nothing)
        End Sub
        
    End Class
    
End Namespace
