' The operations that the contract declares and no client piece implemented, written in the generated shape of the
' sibling pieces (sync call, Begin/End pair, and the Async/Completed plumbing where no piece has it yet).
Option Strict Off
Option Explicit On


Namespace CloudRM
    
    Partial Public Class CloudRMClient
        
        ''' <summary>
        ''' Synchronous form of the operation. It hands the thirteen arguments, in the order
        ''' ICloudRM declares them, to the channel that ClientBase exposes as Channel, and it blocks
        ''' the calling thread until the reply arrives. sMessage is ByRef, so the string the caller
        ''' passes is sent with the request, and the caller's variable is then overwritten with the
        ''' string the reply carries. The Integer the service returns is passed back unchanged. A
        ''' service fault or a communication failure surfaces as an exception thrown from here.
        ''' </summary>
        Public Function Fakture_IzPredracuna(ByVal Firma As String, ByVal xNizPredracuna As String, ByVal Kupac As String, ByVal FazID_0AsNew As Integer, ByVal Datum As Date, ByVal NacinPlacanja As Short, ByVal ObrJed As String, ByVal DPO As Date, ByVal Val As String, ByVal SpojiKol As Boolean, ByVal userid As System.Guid, ByVal isFU As Boolean, ByRef sMessage As String) As Integer Implements LineWin.CloudRM.ICloudRM.Fakture_IzPredracuna
            Return MyBase.Channel.Fakture_IzPredracuna(Firma, xNizPredracuna, Kupac, FazID_0AsNew, Datum, NacinPlacanja, ObrJed, DPO, Val, SpojiKol, userid, isFU, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half of the APM pair. It starts the same operation on the channel and returns at
        ''' once with an IAsyncResult. callback is invoked once the reply has arrived, and
        ''' asyncState is carried in that IAsyncResult for the callback to read.
        ''' EditorBrowsableState.Advanced hides the member from IntelliSense lists that filter out
        ''' advanced members. The reply's value for sMessage is collected by passing the
        ''' IAsyncResult to EndFakture_IzPredracuna, so read it there rather than from the variable
        ''' given here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakture_IzPredracuna(ByVal Firma As String, ByVal xNizPredracuna As String, ByVal Kupac As String, ByVal FazID_0AsNew As Integer, ByVal Datum As Date, ByVal NacinPlacanja As Short, ByVal ObrJed As String, ByVal DPO As Date, ByVal Val As String, ByVal SpojiKol As Boolean, ByVal userid As System.Guid, ByVal isFU As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginFakture_IzPredracuna
            Return MyBase.Channel.BeginFakture_IzPredracuna(Firma, xNizPredracuna, Kupac, FazID_0AsNew, Datum, NacinPlacanja, ObrJed, DPO, Val, SpojiKol, userid, isFU, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half. It takes the IAsyncResult that BeginFakture_IzPredracuna returned and waits if
        ''' the operation is still running. It then writes the reply's string into sMessage and
        ''' returns the Integer. The ByRef output comes before result, following the contract. The
        ''' flattened End overloads later in this class use the reverse order, with result first and
        ''' sMessage second. Exceptions raised by the remote call are rethrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFakture_IzPredracuna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudRM.ICloudRM.EndFakture_IzPredracuna
            Return MyBase.Channel.EndFakture_IzPredracuna(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Begin adapter for ClientBase.InvokeAsync, which hands it the Object array built by
        ''' Fakture_IzPredracunaAsync. Each slot is cast back to the type the Begin method needs.
        ''' The call is then started with the callback and state that InvokeAsync supplies, which
        ''' lets InvokeAsync route completion to OnEndFakture_IzPredracuna later. The thirteen
        ''' indices, 0 for Firma through 12 for sMessage, must stay in step with the order of that
        ''' array.
        ''' </summary>
        Private Function OnBeginFakture_IzPredracuna(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' With Option Strict Off, CType from Object goes through the Visual Basic runtime
            ' conversions. A boxed value of the target type comes back as is, and a convertible
            ' value such as a numeric String is converted. Anything else throws
            ' InvalidCastException at this point in the asynchronous path rather than at the
            ' public call site.
            Dim Firma As String = CType(inValues(0),String)
            Dim xNizPredracuna As String = CType(inValues(1),String)
            Dim Kupac As String = CType(inValues(2),String)
            Dim FazID_0AsNew As Integer = CType(inValues(3),Integer)
            ' Datum was boxed as a Date at index 4. DPO, the other Date, sits at index 7, and both
            ' convert cleanly, so the cast cannot detect the two being exchanged in the building
            ' array.
            Dim Datum As Date = CType(inValues(4),Date)
            Dim NacinPlacanja As Short = CType(inValues(5),Short)
            Dim ObrJed As String = CType(inValues(6),String)
            Dim DPO As Date = CType(inValues(7),Date)
            Dim Val As String = CType(inValues(8),String)
            Dim SpojiKol As Boolean = CType(inValues(9),Boolean)
            Dim userid As System.Guid = CType(inValues(10),System.Guid)
            Dim isFU As Boolean = CType(inValues(11),Boolean)
            ' The caller's input message from index 12 is handed to the Begin call. This local is
            ' discarded when the adapter returns, so the reply's message does not come back
            ' through it; it comes back through OnEndFakture_IzPredracuna.
            Dim sMessage As String = CType(inValues(12),String)
            Return Me.BeginFakture_IzPredracuna(Firma, xNizPredracuna, Kupac, FazID_0AsNew, Datum, NacinPlacanja, ObrJed, DPO, Val, SpojiKol, userid, isFU, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End adapter that InvokeAsync calls once the operation completes. It finishes the call
        ''' through EndFakture_IzPredracuna and returns the outputs as an Object array. ClientBase
        ''' carries that array to the completion callback as the Results of its event arguments.
        ''' </summary>
        Private Function OnEndFakture_IzPredracuna(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization(Of String) returns the type's default, which for
            ' String is Nothing. It only gives the ByRef local a defined value before End writes
            ' the reply's message into it.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Integer = Me.EndFakture_IzPredracuna(sMessage, result)
            ' The output parameter goes first at index 0 and the return value second at index 1.
            ' This order is what the completed handler finds in e.Results, so reordering it here
            ' swaps the positions of the message and the Integer for whoever reads those Results.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback handed to InvokeAsync. ClientBase posts it through the
        ''' synchronization context that was current when Fakture_IzPredracunaAsync was called, so a
        ''' call started on a UI thread raises the event back on that UI thread. state is the base
        ''' InvokeAsyncCompletedEventArgs that ClientBase built from the End adapter's output.
        ''' </summary>
        Private Sub OnFakture_IzPredracunaCompleted(ByVal state As Object)
            ' Fakture_IzPredracunaCompletedEvent is the hidden delegate field that Visual Basic
            ' generates for the Fakture_IzPredracunaCompleted event. Testing it first skips the
            ' cast and the allocation of typed arguments when no handler is attached.
            If (Not (Me.Fakture_IzPredracunaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                ' Rewraps the base arguments as the operation's own event-args type. Results is
                ' the array from OnEndFakture_IzPredracuna, and Error holds the exception if the
                ' call failed. Cancelled is passed through unchanged, and so is UserState, which
                ' is the object given to the Async overload.
                RaiseEvent Fakture_IzPredracunaCompleted(Me, New Fakture_IzPredracunaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload for callers with no correlation state. It forwards Nothing as userState, so a
        ''' handler that receives completions from several concurrent calls cannot tell them apart
        ''' by e.UserState.
        ''' </summary>
        Public Overloads Sub Fakture_IzPredracunaAsync(ByVal Firma As String, ByVal xNizPredracuna As String, ByVal Kupac As String, ByVal FazID_0AsNew As Integer, ByVal Datum As Date, ByVal NacinPlacanja As Short, ByVal ObrJed As String, ByVal DPO As Date, ByVal Val As String, ByVal SpojiKol As Boolean, ByVal userid As System.Guid, ByVal isFU As Boolean, ByVal sMessage As String)
            Me.Fakture_IzPredracunaAsync(Firma, xNizPredracuna, Kupac, FazID_0AsNew, Datum, NacinPlacanja, ObrJed, DPO, Val, SpojiKol, userid, isFU, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the operation without blocking and returns immediately; the outcome arrives later
        ''' through the Fakture_IzPredracunaCompleted event. sMessage is ByVal here, so the caller's
        ''' variable is left as it was. The reply's message is delivered as element 0 of the event's
        ''' Results, with the Integer as element 1.
        ''' </summary>
        Public Overloads Sub Fakture_IzPredracunaAsync(ByVal Firma As String, ByVal xNizPredracuna As String, ByVal Kupac As String, ByVal FazID_0AsNew As Integer, ByVal Datum As Date, ByVal NacinPlacanja As Short, ByVal ObrJed As String, ByVal DPO As Date, ByVal Val As String, ByVal SpojiKol As Boolean, ByVal userid As System.Guid, ByVal isFU As Boolean, ByVal sMessage As String, ByVal userState As Object)
            ' The three adapter delegates are created the first time this overload runs and are
            ' kept in instance fields. Later calls reuse them instead of allocating new delegates
            ' for each request.
            If (Me.onBeginFakture_IzPredracunaDelegate Is Nothing) Then
                Me.onBeginFakture_IzPredracunaDelegate = AddressOf Me.OnBeginFakture_IzPredracuna
            End If
            If (Me.onEndFakture_IzPredracunaDelegate Is Nothing) Then
                Me.onEndFakture_IzPredracunaDelegate = AddressOf Me.OnEndFakture_IzPredracuna
            End If
            If (Me.onFakture_IzPredracunaCompletedDelegate Is Nothing) Then
                Me.onFakture_IzPredracunaCompletedDelegate = AddressOf Me.OnFakture_IzPredracunaCompleted
            End If
            ' This array is how arguments reach OnBeginFakture_IzPredracuna, which reads them back
            ' by position. Adding, removing or reordering a parameter therefore means changing
            ' this array and that method's indices together. userState travels separately and
            ' returns to the handler as e.UserState.
            MyBase.InvokeAsync(Me.onBeginFakture_IzPredracunaDelegate, New Object() {Firma, xNizPredracuna, Kupac, FazID_0AsNew, Datum, NacinPlacanja, ObrJed, DPO, Val, SpojiKol, userid, isFU, sMessage}, Me.onEndFakture_IzPredracunaDelegate, Me.onFakture_IzPredracunaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous form with ten arguments in contract order. sMessage is ByRef, so it is both
        ''' sent and overwritten with the reply's message, and the Integer result is returned
        ''' unchanged. Its argument list differs from the Fakture_Iz* calls around it. FazID and
        ''' DatDok stand where those have FazID_0AsNew and Datum, and there are no NacinPlacanja,
        ''' ObrJed, DPO or Val arguments. VS and SkladID follow userid.
        ''' </summary>
        Public Function Fakture_IzPrijenosnica(ByVal Firma As String, ByVal xNizPRI As String, ByVal Kupac As String, ByVal FazID As Integer, ByVal DatDok As Date, ByVal SpojiKol As Boolean, ByVal userid As System.Guid, ByVal VS As Short, ByVal SkladID As Integer, ByRef sMessage As String) As Integer Implements LineWin.CloudRM.ICloudRM.Fakture_IzPrijenosnica
            Return MyBase.Channel.Fakture_IzPrijenosnica(Firma, xNizPRI, Kupac, FazID, DatDok, SpojiKol, userid, VS, SkladID, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half. It returns an IAsyncResult at once. callback may be invoked on a thread
        ''' other than the caller's once the reply is in, and asyncState is available from the
        ''' IAsyncResult. The reply's message is obtained by passing that IAsyncResult to
        ''' EndFakture_IzPrijenosnica.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakture_IzPrijenosnica(ByVal Firma As String, ByVal xNizPRI As String, ByVal Kupac As String, ByVal FazID As Integer, ByVal DatDok As Date, ByVal SpojiKol As Boolean, ByVal userid As System.Guid, ByVal VS As Short, ByVal SkladID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginFakture_IzPrijenosnica
            Return MyBase.Channel.BeginFakture_IzPrijenosnica(Firma, xNizPRI, Kupac, FazID, DatDok, SpojiKol, userid, VS, SkladID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half. If the operation has not finished yet, it blocks until it has, then fills
        ''' sMessage and returns the Integer. It must receive the IAsyncResult from
        ''' BeginFakture_IzPrijenosnica on this client, and a failure of the remote call is thrown
        ''' from here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFakture_IzPrijenosnica(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudRM.ICloudRM.EndFakture_IzPrijenosnica
            Return MyBase.Channel.EndFakture_IzPrijenosnica(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads back ten slots in the order Fakture_IzPrijenosnicaAsync puts them in: Firma 0,
        ''' xNizPRI 1, Kupac 2, FazID 3, DatDok 4, SpojiKol 5, userid 6, VS 7, SkladID 8 and
        ''' sMessage 9. For example, a SkladID of 4 travels as a boxed Integer at index 8 and is
        ''' cast back to 4 before the Begin call.
        ''' </summary>
        Private Function OnBeginFakture_IzPrijenosnica(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim xNizPRI As String = CType(inValues(1),String)
            Dim Kupac As String = CType(inValues(2),String)
            Dim FazID As Integer = CType(inValues(3),Integer)
            Dim DatDok As Date = CType(inValues(4),Date)
            Dim SpojiKol As Boolean = CType(inValues(5),Boolean)
            ' userid must come out of the array as a boxed System.Guid. A value of another type in
            ' slot 6 fails the cast with InvalidCastException, because no numeric or string
            ' conversion applies to Guid.
            Dim userid As System.Guid = CType(inValues(6),System.Guid)
            Dim VS As Short = CType(inValues(7),Short)
            Dim SkladID As Integer = CType(inValues(8),Integer)
            Dim sMessage As String = CType(inValues(9),String)
            Return Me.BeginFakture_IzPrijenosnica(Firma, xNizPRI, Kupac, FazID, DatDok, SpojiKol, userid, VS, SkladID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' If EndFakture_IzPrijenosnica throws, this array is not built. ClientBase catches the
        ''' exception and it reaches the handler as e.Error, so a handler should check Error before
        ''' reading the results.
        ''' </summary>
        Private Function OnEndFakture_IzPrijenosnica(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Integer = Me.EndFakture_IzPrijenosnica(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Runs through the synchronization context captured by Fakture_IzPrijenosnicaAsync. The
        ''' cast relies on state being the InvokeAsyncCompletedEventArgs that ClientBase passes to
        ''' InvokeAsync completion callbacks. The handler check avoids that work when no one is
        ''' listening.
        ''' </summary>
        Private Sub OnFakture_IzPrijenosnicaCompleted(ByVal state As Object)
            If (Not (Me.Fakture_IzPrijenosnicaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                ' e.Cancelled and e.UserState pass through unchanged, so a handler can match this
                ' completion to the userState it supplied when starting the call. When the call
                ' succeeded, Results holds the message and then the Integer.
                RaiseEvent Fakture_IzPrijenosnicaCompleted(Me, New Fakture_IzPrijenosnicaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards Nothing as userState. sMessage is ByVal here, so its value is only sent, and
        ''' the reply's message is read from the completed event.
        ''' </summary>
        Public Overloads Sub Fakture_IzPrijenosnicaAsync(ByVal Firma As String, ByVal xNizPRI As String, ByVal Kupac As String, ByVal FazID As Integer, ByVal DatDok As Date, ByVal SpojiKol As Boolean, ByVal userid As System.Guid, ByVal VS As Short, ByVal SkladID As Integer, ByVal sMessage As String)
            Me.Fakture_IzPrijenosnicaAsync(Firma, xNizPRI, Kupac, FazID, DatDok, SpojiKol, userid, VS, SkladID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates and caches the three adapter delegates on first use, then queues the call
        ''' through ClientBase.InvokeAsync. InvokeAsync runs the Begin adapter, later the End
        ''' adapter, and finally posts the completion callback.
        ''' </summary>
        Public Overloads Sub Fakture_IzPrijenosnicaAsync(ByVal Firma As String, ByVal xNizPRI As String, ByVal Kupac As String, ByVal FazID As Integer, ByVal DatDok As Date, ByVal SpojiKol As Boolean, ByVal userid As System.Guid, ByVal VS As Short, ByVal SkladID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginFakture_IzPrijenosnicaDelegate Is Nothing) Then
                Me.onBeginFakture_IzPrijenosnicaDelegate = AddressOf Me.OnBeginFakture_IzPrijenosnica
            End If
            If (Me.onEndFakture_IzPrijenosnicaDelegate Is Nothing) Then
                Me.onEndFakture_IzPrijenosnicaDelegate = AddressOf Me.OnEndFakture_IzPrijenosnica
            End If
            If (Me.onFakture_IzPrijenosnicaCompletedDelegate Is Nothing) Then
                Me.onFakture_IzPrijenosnicaCompletedDelegate = AddressOf Me.OnFakture_IzPrijenosnicaCompleted
            End If
            ' A fresh Object array is made for each call, and the arguments here are value types
            ' or strings. Later changes to the caller's own variables therefore do not alter a
            ' request already started. sMessage sits last at index 9, which is where
            ' OnBeginFakture_IzPrijenosnica expects it.
            MyBase.InvokeAsync(Me.onBeginFakture_IzPrijenosnicaDelegate, New Object() {Firma, xNizPRI, Kupac, FazID, DatDok, SpojiKol, userid, VS, SkladID, sMessage}, Me.onEndFakture_IzPrijenosnicaDelegate, Me.onFakture_IzPrijenosnicaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous form with thirteen arguments. The first eleven follow Fakture_IzPredracuna
        ''' exactly, from Firma through userid. The twelfth is the Short VS, where that call has the
        ''' Boolean isFU. sMessage is ByRef and comes back overwritten with the reply's message.
        ''' </summary>
        Public Function Fakture_IzRadnihNaloga(ByVal Firma As String, ByVal xNizRN As String, ByVal Kupac As String, ByVal FazID_0AsNew As Integer, ByVal Datum As Date, ByVal NacinPlacanja As Short, ByVal ObrJed As String, ByVal DPO As Date, ByVal Val As String, ByVal SpojiKol As Boolean, ByVal userid As System.Guid, ByVal VS As Short, ByRef sMessage As String) As Integer Implements LineWin.CloudRM.ICloudRM.Fakture_IzRadnihNaloga
            Return MyBase.Channel.Fakture_IzRadnihNaloga(Firma, xNizRN, Kupac, FazID_0AsNew, Datum, NacinPlacanja, ObrJed, DPO, Val, SpojiKol, userid, VS, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half. The IAsyncResult it returns is the token for EndFakture_IzRadnihNaloga, and
        ''' callback and asyncState go to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakture_IzRadnihNaloga(ByVal Firma As String, ByVal xNizRN As String, ByVal Kupac As String, ByVal FazID_0AsNew As Integer, ByVal Datum As Date, ByVal NacinPlacanja As Short, ByVal ObrJed As String, ByVal DPO As Date, ByVal Val As String, ByVal SpojiKol As Boolean, ByVal userid As System.Guid, ByVal VS As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginFakture_IzRadnihNaloga
            Return MyBase.Channel.BeginFakture_IzRadnihNaloga(Firma, xNizRN, Kupac, FazID_0AsNew, Datum, NacinPlacanja, ObrJed, DPO, Val, SpojiKol, userid, VS, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half, with the contract's order of sMessage before result. It waits for completion
        ''' if needed, fills sMessage, returns the Integer and rethrows any failure of the remote
        ''' call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFakture_IzRadnihNaloga(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudRM.ICloudRM.EndFakture_IzRadnihNaloga
            Return MyBase.Channel.EndFakture_IzRadnihNaloga(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Thirteen slots, 0 to 12, mirror the array in Fakture_IzRadnihNalogaAsync, with VS at
        ''' index 11 and sMessage at 12. Only the type at index 11 differs from the Predracuna
        ''' adapter, where that slot holds a Boolean.
        ''' </summary>
        Private Function OnBeginFakture_IzRadnihNaloga(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim xNizRN As String = CType(inValues(1),String)
            Dim Kupac As String = CType(inValues(2),String)
            Dim FazID_0AsNew As Integer = CType(inValues(3),Integer)
            Dim Datum As Date = CType(inValues(4),Date)
            Dim NacinPlacanja As Short = CType(inValues(5),Short)
            Dim ObrJed As String = CType(inValues(6),String)
            Dim DPO As Date = CType(inValues(7),Date)
            Dim Val As String = CType(inValues(8),String)
            Dim SpojiKol As Boolean = CType(inValues(9),Boolean)
            Dim userid As System.Guid = CType(inValues(10),System.Guid)
            ' VS was boxed as a Short and CType returns it as Short. A Boolean placed here instead
            ' would still convert rather than fail: True becomes -1 and False becomes 0. A mix-up
            ' between this array and the Predracuna one would therefore raise no error at this
            ' cast.
            Dim VS As Short = CType(inValues(11),Short)
            Dim sMessage As String = CType(inValues(12),String)
            Return Me.BeginFakture_IzRadnihNaloga(Firma, xNizRN, Kupac, FazID_0AsNew, Datum, NacinPlacanja, ObrJed, DPO, Val, SpojiKol, userid, VS, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End adapter. The returned array holds the message at index 0 and the Integer at index 1,
        ''' in the form ClientBase hands to OnFakture_IzRadnihNalogaCompleted.
        ''' </summary>
        Private Function OnEndFakture_IzRadnihNaloga(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Integer = Me.EndFakture_IzRadnihNaloga(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Fakture_IzRadnihNalogaCompleted on the context captured when the Async call was
        ''' made, building the typed arguments from the base ones. Nothing is allocated when no
        ''' handler is attached.
        ''' </summary>
        Private Sub OnFakture_IzRadnihNalogaCompleted(ByVal state As Object)
            If (Not (Me.Fakture_IzRadnihNalogaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fakture_IzRadnihNalogaCompleted(Me, New Fakture_IzRadnihNalogaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without correlation state; it forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub Fakture_IzRadnihNalogaAsync(ByVal Firma As String, ByVal xNizRN As String, ByVal Kupac As String, ByVal FazID_0AsNew As Integer, ByVal Datum As Date, ByVal NacinPlacanja As Short, ByVal ObrJed As String, ByVal DPO As Date, ByVal Val As String, ByVal SpojiKol As Boolean, ByVal userid As System.Guid, ByVal VS As Short, ByVal sMessage As String)
            Me.Fakture_IzRadnihNalogaAsync(Firma, xNizRN, Kupac, FazID_0AsNew, Datum, NacinPlacanja, ObrJed, DPO, Val, SpojiKol, userid, VS, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three adapter delegates on first use, then starts the call through
        ''' InvokeAsync and returns without waiting. The outcome comes through
        ''' Fakture_IzRadnihNalogaCompleted. sMessage is ByVal, so the reply's message arrives in
        ''' e.Results rather than in the caller's variable.
        ''' </summary>
        Public Overloads Sub Fakture_IzRadnihNalogaAsync(ByVal Firma As String, ByVal xNizRN As String, ByVal Kupac As String, ByVal FazID_0AsNew As Integer, ByVal Datum As Date, ByVal NacinPlacanja As Short, ByVal ObrJed As String, ByVal DPO As Date, ByVal Val As String, ByVal SpojiKol As Boolean, ByVal userid As System.Guid, ByVal VS As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginFakture_IzRadnihNalogaDelegate Is Nothing) Then
                Me.onBeginFakture_IzRadnihNalogaDelegate = AddressOf Me.OnBeginFakture_IzRadnihNaloga
            End If
            If (Me.onEndFakture_IzRadnihNalogaDelegate Is Nothing) Then
                Me.onEndFakture_IzRadnihNalogaDelegate = AddressOf Me.OnEndFakture_IzRadnihNaloga
            End If
            If (Me.onFakture_IzRadnihNalogaCompletedDelegate Is Nothing) Then
                Me.onFakture_IzRadnihNalogaCompletedDelegate = AddressOf Me.OnFakture_IzRadnihNalogaCompleted
            End If
            ' The thirteen values are boxed in the same order that OnBeginFakture_IzRadnihNaloga
            ' reads them back.
            MyBase.InvokeAsync(Me.onBeginFakture_IzRadnihNalogaDelegate, New Object() {Firma, xNizRN, Kupac, FazID_0AsNew, Datum, NacinPlacanja, ObrJed, DPO, Val, SpojiKol, userid, VS, sMessage}, Me.onEndFakture_IzRadnihNalogaDelegate, Me.onFakture_IzRadnihNalogaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous form with fourteen arguments: the Fakture_IzRadnihNaloga list plus an
        ''' Integer VD after VS, placed before the ByRef sMessage. The returned Integer and the
        ''' rewritten sMessage come straight from the channel.
        ''' </summary>
        Public Function Fakture_IzRadnihNalogaServisa(ByVal Firma As String, ByVal xNizRN As String, ByVal Kupac As String, ByVal FazID_0AsNew As Integer, ByVal Datum As Date, ByVal NacinPlacanja As Short, ByVal ObrJed As String, ByVal DPO As Date, ByVal Val As String, ByVal SpojiKol As Boolean, ByVal userid As System.Guid, ByVal VS As Short, ByVal VD As Integer, ByRef sMessage As String) As Integer Implements LineWin.CloudRM.ICloudRM.Fakture_IzRadnihNalogaServisa
            Return MyBase.Channel.Fakture_IzRadnihNalogaServisa(Firma, xNizRN, Kupac, FazID_0AsNew, Datum, NacinPlacanja, ObrJed, DPO, Val, SpojiKol, userid, VS, VD, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half. It starts the operation and returns the IAsyncResult that
        ''' EndFakture_IzRadnihNalogaServisa needs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakture_IzRadnihNalogaServisa(ByVal Firma As String, ByVal xNizRN As String, ByVal Kupac As String, ByVal FazID_0AsNew As Integer, ByVal Datum As Date, ByVal NacinPlacanja As Short, ByVal ObrJed As String, ByVal DPO As Date, ByVal Val As String, ByVal SpojiKol As Boolean, ByVal userid As System.Guid, ByVal VS As Short, ByVal VD As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginFakture_IzRadnihNalogaServisa
            Return MyBase.Channel.BeginFakture_IzRadnihNalogaServisa(Firma, xNizRN, Kupac, FazID_0AsNew, Datum, NacinPlacanja, ObrJed, DPO, Val, SpojiKol, userid, VS, VD, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half, taking sMessage and then result as the contract declares. It waits if needed,
        ''' fills sMessage and returns the Integer.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFakture_IzRadnihNalogaServisa(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudRM.ICloudRM.EndFakture_IzRadnihNalogaServisa
            Return MyBase.Channel.EndFakture_IzRadnihNalogaServisa(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Fourteen slots, 0 to 13, in the order of the array in
        ''' Fakture_IzRadnihNalogaServisaAsync.
        ''' </summary>
        Private Function OnBeginFakture_IzRadnihNalogaServisa(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim xNizRN As String = CType(inValues(1),String)
            Dim Kupac As String = CType(inValues(2),String)
            Dim FazID_0AsNew As Integer = CType(inValues(3),Integer)
            Dim Datum As Date = CType(inValues(4),Date)
            Dim NacinPlacanja As Short = CType(inValues(5),Short)
            Dim ObrJed As String = CType(inValues(6),String)
            Dim DPO As Date = CType(inValues(7),Date)
            Dim Val As String = CType(inValues(8),String)
            Dim SpojiKol As Boolean = CType(inValues(9),Boolean)
            Dim userid As System.Guid = CType(inValues(10),System.Guid)
            Dim VS As Short = CType(inValues(11),Short)
            ' VD at index 12 pushes sMessage to index 13, whereas in Fakture_IzRadnihNaloga
            ' sMessage sits at 12. Reusing that adapter's indices unchanged would give no error:
            ' VD's boxed Integer would be cast into the String sMessage (5 would become "5"), and
            ' index 13 would go unread.
            Dim VD As Integer = CType(inValues(12),Integer)
            Dim sMessage As String = CType(inValues(13),String)
            Return Me.BeginFakture_IzRadnihNalogaServisa(Firma, xNizRN, Kupac, FazID_0AsNew, Datum, NacinPlacanja, ObrJed, DPO, Val, SpojiKol, userid, VS, VD, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End adapter. The returned array holds the message at index 0 and the Integer at index 1.
        ''' </summary>
        Private Function OnEndFakture_IzRadnihNalogaServisa(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Integer = Me.EndFakture_IzRadnihNalogaServisa(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback for this operation. It raises the typed event only when a handler is
        ''' attached, on the context captured by Fakture_IzRadnihNalogaServisaAsync.
        ''' </summary>
        Private Sub OnFakture_IzRadnihNalogaServisaCompleted(ByVal state As Object)
            If (Not (Me.Fakture_IzRadnihNalogaServisaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fakture_IzRadnihNalogaServisaCompleted(Me, New Fakture_IzRadnihNalogaServisaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards Nothing as userState, so completions of this overload carry no correlation
        ''' object.
        ''' </summary>
        Public Overloads Sub Fakture_IzRadnihNalogaServisaAsync(ByVal Firma As String, ByVal xNizRN As String, ByVal Kupac As String, ByVal FazID_0AsNew As Integer, ByVal Datum As Date, ByVal NacinPlacanja As Short, ByVal ObrJed As String, ByVal DPO As Date, ByVal Val As String, ByVal SpojiKol As Boolean, ByVal userid As System.Guid, ByVal VS As Short, ByVal VD As Integer, ByVal sMessage As String)
            Me.Fakture_IzRadnihNalogaServisaAsync(Firma, xNizRN, Kupac, FazID_0AsNew, Datum, NacinPlacanja, ObrJed, DPO, Val, SpojiKol, userid, VS, VD, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three adapter delegates on first use and queues the fourteen-value call
        ''' through InvokeAsync. The Integer and the message come back in the completed event's
        ''' Results.
        ''' </summary>
        Public Overloads Sub Fakture_IzRadnihNalogaServisaAsync(ByVal Firma As String, ByVal xNizRN As String, ByVal Kupac As String, ByVal FazID_0AsNew As Integer, ByVal Datum As Date, ByVal NacinPlacanja As Short, ByVal ObrJed As String, ByVal DPO As Date, ByVal Val As String, ByVal SpojiKol As Boolean, ByVal userid As System.Guid, ByVal VS As Short, ByVal VD As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginFakture_IzRadnihNalogaServisaDelegate Is Nothing) Then
                Me.onBeginFakture_IzRadnihNalogaServisaDelegate = AddressOf Me.OnBeginFakture_IzRadnihNalogaServisa
            End If
            If (Me.onEndFakture_IzRadnihNalogaServisaDelegate Is Nothing) Then
                Me.onEndFakture_IzRadnihNalogaServisaDelegate = AddressOf Me.OnEndFakture_IzRadnihNalogaServisa
            End If
            If (Me.onFakture_IzRadnihNalogaServisaCompletedDelegate Is Nothing) Then
                Me.onFakture_IzRadnihNalogaServisaCompletedDelegate = AddressOf Me.OnFakture_IzRadnihNalogaServisaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginFakture_IzRadnihNalogaServisaDelegate, New Object() {Firma, xNizRN, Kupac, FazID_0AsNew, Datum, NacinPlacanja, ObrJed, DPO, Val, SpojiKol, userid, VS, VD, sMessage}, Me.onEndFakture_IzRadnihNalogaServisaDelegate, Me.onFakture_IzRadnihNalogaServisaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous form with thirteen arguments. The list matches Fakture_IzRadnihNaloga
        ''' position for position, with the Short VS twelfth, but the second argument is named NizRN
        ''' rather than xNizRN. sMessage is ByRef and is rewritten with the reply's message.
        ''' </summary>
        Public Function Fakture_IzRadnihNalogaVozila(ByVal Firma As String, ByVal NizRN As String, ByVal Kupac As String, ByVal FazID_0AsNew As Integer, ByVal Datum As Date, ByVal NacinPlacanja As Short, ByVal ObrJed As String, ByVal DPO As Date, ByVal Val As String, ByVal SpojiKol As Boolean, ByVal userid As System.Guid, ByVal VS As Short, ByRef sMessage As String) As Integer Implements LineWin.CloudRM.ICloudRM.Fakture_IzRadnihNalogaVozila
            Return MyBase.Channel.Fakture_IzRadnihNalogaVozila(Firma, NizRN, Kupac, FazID_0AsNew, Datum, NacinPlacanja, ObrJed, DPO, Val, SpojiKol, userid, VS, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half. It returns the IAsyncResult for EndFakture_IzRadnihNalogaVozila and passes
        ''' callback and asyncState through to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakture_IzRadnihNalogaVozila(ByVal Firma As String, ByVal NizRN As String, ByVal Kupac As String, ByVal FazID_0AsNew As Integer, ByVal Datum As Date, ByVal NacinPlacanja As Short, ByVal ObrJed As String, ByVal DPO As Date, ByVal Val As String, ByVal SpojiKol As Boolean, ByVal userid As System.Guid, ByVal VS As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginFakture_IzRadnihNalogaVozila
            Return MyBase.Channel.BeginFakture_IzRadnihNalogaVozila(Firma, NizRN, Kupac, FazID_0AsNew, Datum, NacinPlacanja, ObrJed, DPO, Val, SpojiKol, userid, VS, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half. It waits if necessary, then fills sMessage and returns the Integer from the
        ''' reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFakture_IzRadnihNalogaVozila(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudRM.ICloudRM.EndFakture_IzRadnihNalogaVozila
            Return MyBase.Channel.EndFakture_IzRadnihNalogaVozila(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Thirteen slots, 0 to 12, matching Fakture_IzRadnihNalogaVozilaAsync: NizRN at 1, VS at
        ''' 11 and sMessage at 12.
        ''' </summary>
        Private Function OnBeginFakture_IzRadnihNalogaVozila(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim NizRN As String = CType(inValues(1),String)
            Dim Kupac As String = CType(inValues(2),String)
            Dim FazID_0AsNew As Integer = CType(inValues(3),Integer)
            Dim Datum As Date = CType(inValues(4),Date)
            Dim NacinPlacanja As Short = CType(inValues(5),Short)
            Dim ObrJed As String = CType(inValues(6),String)
            Dim DPO As Date = CType(inValues(7),Date)
            Dim Val As String = CType(inValues(8),String)
            Dim SpojiKol As Boolean = CType(inValues(9),Boolean)
            Dim userid As System.Guid = CType(inValues(10),System.Guid)
            Dim VS As Short = CType(inValues(11),Short)
            Dim sMessage As String = CType(inValues(12),String)
            Return Me.BeginFakture_IzRadnihNalogaVozila(Firma, NizRN, Kupac, FazID_0AsNew, Datum, NacinPlacanja, ObrJed, DPO, Val, SpojiKol, userid, VS, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End adapter. The array holds the message at index 0 and the Integer at index 1.
        ''' </summary>
        Private Function OnEndFakture_IzRadnihNalogaVozila(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Integer = Me.EndFakture_IzRadnihNalogaVozila(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Fakture_IzRadnihNalogaVozilaCompleted through the captured context when a handler
        ''' is attached.
        ''' </summary>
        Private Sub OnFakture_IzRadnihNalogaVozilaCompleted(ByVal state As Object)
            If (Not (Me.Fakture_IzRadnihNalogaVozilaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fakture_IzRadnihNalogaVozilaCompleted(Me, New Fakture_IzRadnihNalogaVozilaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub Fakture_IzRadnihNalogaVozilaAsync(ByVal Firma As String, ByVal NizRN As String, ByVal Kupac As String, ByVal FazID_0AsNew As Integer, ByVal Datum As Date, ByVal NacinPlacanja As Short, ByVal ObrJed As String, ByVal DPO As Date, ByVal Val As String, ByVal SpojiKol As Boolean, ByVal userid As System.Guid, ByVal VS As Short, ByVal sMessage As String)
            Me.Fakture_IzRadnihNalogaVozilaAsync(Firma, NizRN, Kupac, FazID_0AsNew, Datum, NacinPlacanja, ObrJed, DPO, Val, SpojiKol, userid, VS, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the adapter delegates on first use, then starts the call without blocking. The
        ''' outcome is delivered through the completed event.
        ''' </summary>
        Public Overloads Sub Fakture_IzRadnihNalogaVozilaAsync(ByVal Firma As String, ByVal NizRN As String, ByVal Kupac As String, ByVal FazID_0AsNew As Integer, ByVal Datum As Date, ByVal NacinPlacanja As Short, ByVal ObrJed As String, ByVal DPO As Date, ByVal Val As String, ByVal SpojiKol As Boolean, ByVal userid As System.Guid, ByVal VS As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginFakture_IzRadnihNalogaVozilaDelegate Is Nothing) Then
                Me.onBeginFakture_IzRadnihNalogaVozilaDelegate = AddressOf Me.OnBeginFakture_IzRadnihNalogaVozila
            End If
            If (Me.onEndFakture_IzRadnihNalogaVozilaDelegate Is Nothing) Then
                Me.onEndFakture_IzRadnihNalogaVozilaDelegate = AddressOf Me.OnEndFakture_IzRadnihNalogaVozila
            End If
            If (Me.onFakture_IzRadnihNalogaVozilaCompletedDelegate Is Nothing) Then
                Me.onFakture_IzRadnihNalogaVozilaCompletedDelegate = AddressOf Me.OnFakture_IzRadnihNalogaVozilaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginFakture_IzRadnihNalogaVozilaDelegate, New Object() {Firma, NizRN, Kupac, FazID_0AsNew, Datum, NacinPlacanja, ObrJed, DPO, Val, SpojiKol, userid, VS, sMessage}, Me.onEndFakture_IzRadnihNalogaVozilaDelegate, Me.onFakture_IzRadnihNalogaVozilaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous form with twelve inputs and no ByRef arguments, so the String return value
        ''' is all that comes back. VPV, MPV and PDV are Decimal, which carries the amounts as exact
        ''' decimal values instead of binary floating point.
        ''' </summary>
        Public Function Fakture_OP_Kreiraj(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal BrojRata As Integer, ByVal DatumPrveRate As Date, ByVal PDVuPrvojRati As Short, ByVal VPV As Decimal, ByVal MPV As Decimal, ByVal PDV As Decimal, ByVal BrojFakture As String, ByVal DatumFakture As Date, ByVal PartnerID As String, ByVal isHronoloski As Boolean) As String Implements LineWin.CloudRM.ICloudRM.Fakture_OP_Kreiraj
            Return MyBase.Channel.Fakture_OP_Kreiraj(FirmaID, RMZ_ID, BrojRata, DatumPrveRate, PDVuPrvojRati, VPV, MPV, PDV, BrojFakture, DatumFakture, PartnerID, isHronoloski)
        End Function
        
        ''' <summary>
        ''' Begin half. Since there are no output parameters, only callback and asyncState follow
        ''' the inputs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakture_OP_Kreiraj(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal BrojRata As Integer, ByVal DatumPrveRate As Date, ByVal PDVuPrvojRati As Short, ByVal VPV As Decimal, ByVal MPV As Decimal, ByVal PDV As Decimal, ByVal BrojFakture As String, ByVal DatumFakture As Date, ByVal PartnerID As String, ByVal isHronoloski As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginFakture_OP_Kreiraj
            Return MyBase.Channel.BeginFakture_OP_Kreiraj(FirmaID, RMZ_ID, BrojRata, DatumPrveRate, PDVuPrvojRati, VPV, MPV, PDV, BrojFakture, DatumFakture, PartnerID, isHronoloski, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half. It takes only the IAsyncResult because the operation has no ByRef outputs,
        ''' returns the String and rethrows any failure of the remote call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFakture_OP_Kreiraj(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndFakture_OP_Kreiraj
            Return MyBase.Channel.EndFakture_OP_Kreiraj(result)
        End Function
        
        ''' <summary>
        ''' Twelve slots, 0 to 11: FirmaID 0, RMZ_ID 1, BrojRata 2, DatumPrveRate 3, PDVuPrvojRati
        ''' 4, VPV 5, MPV 6, PDV 7, BrojFakture 8, DatumFakture 9, PartnerID 10, isHronoloski 11.
        ''' </summary>
        Private Function OnBeginFakture_OP_Kreiraj(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim RMZ_ID As Integer = CType(inValues(1),Integer)
            Dim BrojRata As Integer = CType(inValues(2),Integer)
            Dim DatumPrveRate As Date = CType(inValues(3),Date)
            Dim PDVuPrvojRati As Short = CType(inValues(4),Short)
            ' The three Decimal slots sit together at 5, 6 and 7. Being the same type, they pass
            ' the cast in any order, so only the order of the building array decides which amount
            ' goes where.
            Dim VPV As Decimal = CType(inValues(5),Decimal)
            Dim MPV As Decimal = CType(inValues(6),Decimal)
            Dim PDV As Decimal = CType(inValues(7),Decimal)
            Dim BrojFakture As String = CType(inValues(8),String)
            Dim DatumFakture As Date = CType(inValues(9),Date)
            Dim PartnerID As String = CType(inValues(10),String)
            Dim isHronoloski As Boolean = CType(inValues(11),Boolean)
            Return Me.BeginFakture_OP_Kreiraj(FirmaID, RMZ_ID, BrojRata, DatumPrveRate, PDVuPrvojRati, VPV, MPV, PDV, BrojFakture, DatumFakture, PartnerID, isHronoloski, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Results holds a single element, the String at index 0. There is no message slot, unlike
        ''' the adapters for operations with a ByRef sMessage.
        ''' </summary>
        Private Function OnEndFakture_OP_Kreiraj(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndFakture_OP_Kreiraj(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Fakture_OP_KreirajCompleted through the captured context when a handler is
        ''' attached, carrying the one-element Results.
        ''' </summary>
        Private Sub OnFakture_OP_KreirajCompleted(ByVal state As Object)
            If (Not (Me.Fakture_OP_KreirajCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fakture_OP_KreirajCompleted(Me, New Fakture_OP_KreirajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without correlation state. It passes the twelve inputs on, with Nothing as the
        ''' thirteenth argument in the userState position.
        ''' </summary>
        Public Sub Fakture_OP_KreirajAsync(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal BrojRata As Integer, ByVal DatumPrveRate As Date, ByVal PDVuPrvojRati As Short, ByVal VPV As Decimal, ByVal MPV As Decimal, ByVal PDV As Decimal, ByVal BrojFakture As String, ByVal DatumFakture As Date, ByVal PartnerID As String, ByVal isHronoloski As Boolean)
            Me.Fakture_OP_KreirajAsync(FirmaID, RMZ_ID, BrojRata, DatumPrveRate, PDVuPrvojRati, VPV, MPV, PDV, BrojFakture, DatumFakture, PartnerID, isHronoloski, Nothing)
        End Sub
        
        ''' <summary>
        ''' Synchronous form with seven inputs and a DataSet return. The DataSet is built from the
        ''' reply, so changes made to it on the client stay local to that object.
        ''' </summary>
        Public Function Fakture_OP_PopulateGrid(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal BrojFakture As String, ByVal DatumFakture As Date, ByVal PartnerID As String, ByVal isHronoloski As Boolean, ByVal isBezPreracuna As Boolean) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.Fakture_OP_PopulateGrid
            Return MyBase.Channel.Fakture_OP_PopulateGrid(FirmaID, RMZ_ID, BrojFakture, DatumFakture, PartnerID, isHronoloski, isBezPreracuna)
        End Function
        
        ''' <summary>
        ''' Begin half. It returns the IAsyncResult for EndFakture_OP_PopulateGrid.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakture_OP_PopulateGrid(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal BrojFakture As String, ByVal DatumFakture As Date, ByVal PartnerID As String, ByVal isHronoloski As Boolean, ByVal isBezPreracuna As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginFakture_OP_PopulateGrid
            Return MyBase.Channel.BeginFakture_OP_PopulateGrid(FirmaID, RMZ_ID, BrojFakture, DatumFakture, PartnerID, isHronoloski, isBezPreracuna, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half. It waits if needed and returns the DataSet from the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFakture_OP_PopulateGrid(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndFakture_OP_PopulateGrid
            Return MyBase.Channel.EndFakture_OP_PopulateGrid(result)
        End Function
        
        ''' <summary>
        ''' Seven slots, 0 to 6. The two Booleans, isHronoloski and isBezPreracuna, sit next to each
        ''' other at 5 and 6, so their order in the building array decides which flag is which.
        ''' </summary>
        Private Function OnBeginFakture_OP_PopulateGrid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim RMZ_ID As Integer = CType(inValues(1),Integer)
            Dim BrojFakture As String = CType(inValues(2),String)
            Dim DatumFakture As Date = CType(inValues(3),Date)
            Dim PartnerID As String = CType(inValues(4),String)
            Dim isHronoloski As Boolean = CType(inValues(5),Boolean)
            Dim isBezPreracuna As Boolean = CType(inValues(6),Boolean)
            Return Me.BeginFakture_OP_PopulateGrid(FirmaID, RMZ_ID, BrojFakture, DatumFakture, PartnerID, isHronoloski, isBezPreracuna, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Results holds only the DataSet, at index 0.
        ''' </summary>
        Private Function OnEndFakture_OP_PopulateGrid(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndFakture_OP_PopulateGrid(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Fakture_OP_PopulateGridCompleted on the captured context when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnFakture_OP_PopulateGridCompleted(ByVal state As Object)
            If (Not (Me.Fakture_OP_PopulateGridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fakture_OP_PopulateGridCompleted(Me, New Fakture_OP_PopulateGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub Fakture_OP_PopulateGridAsync(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal BrojFakture As String, ByVal DatumFakture As Date, ByVal PartnerID As String, ByVal isHronoloski As Boolean, ByVal isBezPreracuna As Boolean)
            Me.Fakture_OP_PopulateGridAsync(FirmaID, RMZ_ID, BrojFakture, DatumFakture, PartnerID, isHronoloski, isBezPreracuna, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three adapter delegates on first use, then queues the seven-value call
        ''' through InvokeAsync.
        ''' </summary>
        Public Overloads Sub Fakture_OP_PopulateGridAsync(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal BrojFakture As String, ByVal DatumFakture As Date, ByVal PartnerID As String, ByVal isHronoloski As Boolean, ByVal isBezPreracuna As Boolean, ByVal userState As Object)
            If (Me.onBeginFakture_OP_PopulateGridDelegate Is Nothing) Then
                Me.onBeginFakture_OP_PopulateGridDelegate = AddressOf Me.OnBeginFakture_OP_PopulateGrid
            End If
            If (Me.onEndFakture_OP_PopulateGridDelegate Is Nothing) Then
                Me.onEndFakture_OP_PopulateGridDelegate = AddressOf Me.OnEndFakture_OP_PopulateGrid
            End If
            If (Me.onFakture_OP_PopulateGridCompletedDelegate Is Nothing) Then
                Me.onFakture_OP_PopulateGridCompletedDelegate = AddressOf Me.OnFakture_OP_PopulateGridCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginFakture_OP_PopulateGridDelegate, New Object() {FirmaID, RMZ_ID, BrojFakture, DatumFakture, PartnerID, isHronoloski, isBezPreracuna}, Me.onEndFakture_OP_PopulateGridDelegate, Me.onFakture_OP_PopulateGridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract form: the whole RobnoRequest goes to the channel and the whole
        ''' RobnoResponse comes back. This is the member that implements
        ''' ICloudRM.NapuniDTStavkamaUgovora. The flattened overload that follows builds the request
        ''' and routes through it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function NapuniDTStavkamaUgovora(ByVal request As LineWin.CloudRM.RobnoRequest) As LineWin.CloudRM.RobnoResponse Implements LineWin.CloudRM.ICloudRM.NapuniDTStavkamaUgovora
            Return MyBase.Channel.NapuniDTStavkamaUgovora(request)
        End Function
        
        ''' <summary>
        ''' Flattened overload with no Implements clause, so it is reachable through a CloudRMClient
        ''' reference but not through ICloudRM. It copies FirmaID, Niz and xTip into a new
        ''' RobnoRequest and sends it. It then splits the RobnoResponse into the ByRef sMessage and
        ''' the DataTable taken from retDS.
        ''' </summary>
        Public Function NapuniDTStavkamaUgovora(ByVal FirmaID As String, ByVal Niz As String, ByVal xTip As Short, ByRef sMessage As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRM.RobnoRequest = New LineWin.CloudRM.RobnoRequest()
            inValue.FirmaID = FirmaID
            inValue.Niz = Niz
            inValue.xTip = xTip
            ' Calling through the ICloudRM view of this client resolves to the request-typed
            ' member above, which forwards to the channel. The two overloads have different
            ' parameter lists, so the call is not ambiguous.
            Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).NapuniDTStavkamaUgovora(inValue)
            ' The message is copied out before the table is returned, so both come from the same
            ' response object.
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Begin half of the message-contract form, taking a ready-made RobnoRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginNapuniDTStavkamaUgovora(ByVal request As LineWin.CloudRM.RobnoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginNapuniDTStavkamaUgovora
            Return MyBase.Channel.BeginNapuniDTStavkamaUgovora(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flattened Begin. It builds the same RobnoRequest as the synchronous flattened overload
        ''' and starts the request-typed Begin through ICloudRM. The output is collected with an End
        ''' overload: either the one returning RobnoResponse or the flattened one that splits it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginNapuniDTStavkamaUgovora(ByVal FirmaID As String, ByVal Niz As String, ByVal xTip As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM.RobnoRequest = New LineWin.CloudRM.RobnoRequest()
            inValue.FirmaID = FirmaID
            inValue.Niz = Niz
            inValue.xTip = xTip
            Return CType(Me,LineWin.CloudRM.ICloudRM).BeginNapuniDTStavkamaUgovora(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half of the message-contract form; it returns the whole RobnoResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndNapuniDTStavkamaUgovora(ByVal result As System.IAsyncResult) As LineWin.CloudRM.RobnoResponse Implements LineWin.CloudRM.ICloudRM.EndNapuniDTStavkamaUgovora
            Return MyBase.Channel.EndNapuniDTStavkamaUgovora(result)
        End Function
        
        ''' <summary>
        ''' Flattened End, taking result first and sMessage second. That is the reverse of the
        ''' contract operations in this class that have ByRef outputs. It then splits the
        ''' RobnoResponse the same way the synchronous flattened overload does.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndNapuniDTStavkamaUgovora(ByVal result As System.IAsyncResult, ByRef sMessage As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).EndNapuniDTStavkamaUgovora(result)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Three slots, 0 to 2. The values go to the flattened Begin, which builds the RobnoRequest
        ''' from them.
        ''' </summary>
        Private Function OnBeginNapuniDTStavkamaUgovora(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Niz As String = CType(inValues(1),String)
            Dim xTip As Short = CType(inValues(2),Short)
            Return Me.BeginNapuniDTStavkamaUgovora(FirmaID, Niz, xTip, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the flattened End, so the arguments are passed as result, then sMessage. The
        ''' returned array puts the message at index 0 and the DataTable at index 1, the same
        ''' message-first layout the ByRef adapters use.
        ''' </summary>
        Private Function OnEndNapuniDTStavkamaUgovora(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndNapuniDTStavkamaUgovora(result, sMessage)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises NapuniDTStavkamaUgovoraCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnNapuniDTStavkamaUgovoraCompleted(ByVal state As Object)
            If (Not (Me.NapuniDTStavkamaUgovoraCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent NapuniDTStavkamaUgovoraCompleted(Me, New NapuniDTStavkamaUgovoraCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub NapuniDTStavkamaUgovoraAsync(ByVal FirmaID As String, ByVal Niz As String, ByVal xTip As Short)
            Me.NapuniDTStavkamaUgovoraAsync(FirmaID, Niz, xTip, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three adapter delegates on first use and queues the call. The request object
        ''' itself is built later, inside OnBeginNapuniDTStavkamaUgovora, from the three boxed
        ''' values.
        ''' </summary>
        Public Overloads Sub NapuniDTStavkamaUgovoraAsync(ByVal FirmaID As String, ByVal Niz As String, ByVal xTip As Short, ByVal userState As Object)
            If (Me.onBeginNapuniDTStavkamaUgovoraDelegate Is Nothing) Then
                Me.onBeginNapuniDTStavkamaUgovoraDelegate = AddressOf Me.OnBeginNapuniDTStavkamaUgovora
            End If
            If (Me.onEndNapuniDTStavkamaUgovoraDelegate Is Nothing) Then
                Me.onEndNapuniDTStavkamaUgovoraDelegate = AddressOf Me.OnEndNapuniDTStavkamaUgovora
            End If
            If (Me.onNapuniDTStavkamaUgovoraCompletedDelegate Is Nothing) Then
                Me.onNapuniDTStavkamaUgovoraCompletedDelegate = AddressOf Me.OnNapuniDTStavkamaUgovoraCompleted
            End If
            ' Only the three raw values travel in the array, not a RobnoRequest.
            MyBase.InvokeAsync(Me.onBeginNapuniDTStavkamaUgovoraDelegate, New Object() {FirmaID, Niz, xTip}, Me.onEndNapuniDTStavkamaUgovoraDelegate, Me.onNapuniDTStavkamaUgovoraCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous form: three inputs, a String result and no ByRef outputs.
        ''' </summary>
        Public Function NaruzbeDob_DonesiNC(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal SkladID As Integer) As String Implements LineWin.CloudRM.ICloudRM.NaruzbeDob_DonesiNC
            Return MyBase.Channel.NaruzbeDob_DonesiNC(FirmaID, ZagID, SkladID)
        End Function
        
        ''' <summary>
        ''' Begin half. It returns the IAsyncResult for EndNaruzbeDob_DonesiNC.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginNaruzbeDob_DonesiNC(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal SkladID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginNaruzbeDob_DonesiNC
            Return MyBase.Channel.BeginNaruzbeDob_DonesiNC(FirmaID, ZagID, SkladID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half. It returns the String from the reply and rethrows a failure of the remote
        ''' call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndNaruzbeDob_DonesiNC(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndNaruzbeDob_DonesiNC
            Return MyBase.Channel.EndNaruzbeDob_DonesiNC(result)
        End Function
        
        ''' <summary>
        ''' Three slots: FirmaID 0, ZagID 1, SkladID 2. ZagID and SkladID are both Integer, so
        ''' swapping them in the building array would pass the cast and change the request.
        ''' </summary>
        Private Function OnBeginNaruzbeDob_DonesiNC(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim SkladID As Integer = CType(inValues(2),Integer)
            Return Me.BeginNaruzbeDob_DonesiNC(FirmaID, ZagID, SkladID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Results holds the single String at index 0.
        ''' </summary>
        Private Function OnEndNaruzbeDob_DonesiNC(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndNaruzbeDob_DonesiNC(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises NaruzbeDob_DonesiNCCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnNaruzbeDob_DonesiNCCompleted(ByVal state As Object)
            If (Not (Me.NaruzbeDob_DonesiNCCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent NaruzbeDob_DonesiNCCompleted(Me, New NaruzbeDob_DonesiNCCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub NaruzbeDob_DonesiNCAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal SkladID As Integer)
            Me.NaruzbeDob_DonesiNCAsync(FirmaID, ZagID, SkladID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the adapter delegates on first use and queues the three-value call.
        ''' </summary>
        Public Overloads Sub NaruzbeDob_DonesiNCAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal SkladID As Integer, ByVal userState As Object)
            If (Me.onBeginNaruzbeDob_DonesiNCDelegate Is Nothing) Then
                Me.onBeginNaruzbeDob_DonesiNCDelegate = AddressOf Me.OnBeginNaruzbeDob_DonesiNC
            End If
            If (Me.onEndNaruzbeDob_DonesiNCDelegate Is Nothing) Then
                Me.onEndNaruzbeDob_DonesiNCDelegate = AddressOf Me.OnEndNaruzbeDob_DonesiNC
            End If
            If (Me.onNaruzbeDob_DonesiNCCompletedDelegate Is Nothing) Then
                Me.onNaruzbeDob_DonesiNCCompletedDelegate = AddressOf Me.OnNaruzbeDob_DonesiNCCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginNaruzbeDob_DonesiNCDelegate, New Object() {FirmaID, ZagID, SkladID}, Me.onEndNaruzbeDob_DonesiNCDelegate, Me.onNaruzbeDob_DonesiNCCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous form. FirmaID and ZagID go in and a DataSet is returned. The ByRef sMessage
        ''' is sent, then rewritten with the reply's message.
        ''' </summary>
        Public Function OL_Pecat(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.OL_Pecat
            Return MyBase.Channel.OL_Pecat(FirmaID, ZagID, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half. As in the contract, callback and asyncState follow the ByRef sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginOL_Pecat(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginOL_Pecat
            Return MyBase.Channel.BeginOL_Pecat(FirmaID, ZagID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half, with sMessage before result. It fills the message and returns the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndOL_Pecat(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndOL_Pecat
            Return MyBase.Channel.EndOL_Pecat(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Three slots: FirmaID 0, ZagID 1, sMessage 2.
        ''' </summary>
        Private Function OnBeginOL_Pecat(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginOL_Pecat(FirmaID, ZagID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The message goes to index 0 and the DataSet to index 1 of the returned array.
        ''' </summary>
        Private Function OnEndOL_Pecat(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndOL_Pecat(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises OL_PecatCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnOL_PecatCompleted(ByVal state As Object)
            If (Not (Me.OL_PecatCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent OL_PecatCompleted(Me, New OL_PecatCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub OL_PecatAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal sMessage As String)
            Me.OL_PecatAsync(FirmaID, ZagID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the adapter delegates on first use. sMessage is ByVal, so the reply's message is
        ''' read from the completed event's Results, not from the caller's variable.
        ''' </summary>
        Public Overloads Sub OL_PecatAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginOL_PecatDelegate Is Nothing) Then
                Me.onBeginOL_PecatDelegate = AddressOf Me.OnBeginOL_Pecat
            End If
            If (Me.onEndOL_PecatDelegate Is Nothing) Then
                Me.onEndOL_PecatDelegate = AddressOf Me.OnEndOL_Pecat
            End If
            If (Me.onOL_PecatCompletedDelegate Is Nothing) Then
                Me.onOL_PecatCompletedDelegate = AddressOf Me.OnOL_PecatCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginOL_PecatDelegate, New Object() {FirmaID, ZagID, sMessage}, Me.onEndOL_PecatDelegate, Me.onOL_PecatCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract form of this operation. It sends a RobnoPopulateRequest and returns the
        ''' RobnoResponse as is. It implements the ICloudRM member, and the flattened overloads
        ''' build the request and call it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridDnevnihFakturaZaKalkulacije(ByVal request As LineWin.CloudRM.RobnoPopulateRequest) As LineWin.CloudRM.RobnoResponse Implements LineWin.CloudRM.ICloudRM.PopulateGridDnevnihFakturaZaKalkulacije
            Return MyBase.Channel.PopulateGridDnevnihFakturaZaKalkulacije(request)
        End Function
        
        ''' <summary>
        ''' Flattened overload. It copies the seven inputs into a new RobnoPopulateRequest and calls
        ''' the request form through ICloudRM. It then splits the response into sMessage and the
        ''' DataTable held in retDS.
        ''' </summary>
        Public Function PopulateGridDnevnihFakturaZaKalkulacije(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByRef sMessage As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRM.RobnoPopulateRequest = New LineWin.CloudRM.RobnoPopulateRequest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            ' Through ICloudRM this resolves to the request-typed member above, which forwards to
            ' the channel.
            Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).PopulateGridDnevnihFakturaZaKalkulacije(inValue)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Begin half of the request form; callback and asyncState go to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridDnevnihFakturaZaKalkulacije(ByVal request As LineWin.CloudRM.RobnoPopulateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPopulateGridDnevnihFakturaZaKalkulacije
            Return MyBase.Channel.BeginPopulateGridDnevnihFakturaZaKalkulacije(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flattened Begin. It fills the same seven fields and starts the request-typed Begin. The
        ''' result is collected with either End overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridDnevnihFakturaZaKalkulacije(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM.RobnoPopulateRequest = New LineWin.CloudRM.RobnoPopulateRequest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            Return CType(Me,LineWin.CloudRM.ICloudRM).BeginPopulateGridDnevnihFakturaZaKalkulacije(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half of the request form; it returns the whole RobnoResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridDnevnihFakturaZaKalkulacije(ByVal result As System.IAsyncResult) As LineWin.CloudRM.RobnoResponse Implements LineWin.CloudRM.ICloudRM.EndPopulateGridDnevnihFakturaZaKalkulacije
            Return MyBase.Channel.EndPopulateGridDnevnihFakturaZaKalkulacije(result)
        End Function
        
        ''' <summary>
        ''' Flattened End, taking result first and sMessage second, then splitting the response the
        ''' same way as the synchronous flattened overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridDnevnihFakturaZaKalkulacije(ByVal result As System.IAsyncResult, ByRef sMessage As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).EndPopulateGridDnevnihFakturaZaKalkulacije(result)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Seven slots, 0 to 6: FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer. Godina, Mjesec,
        ''' VD and Vrsta are all Short, at 1, 3, 4 and 5, so the cast cannot catch them being put in
        ''' the wrong order.
        ''' </summary>
        Private Function OnBeginPopulateGridDnevnihFakturaZaKalkulacije(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Godina As Short = CType(inValues(1),Short)
            Dim Konto As String = CType(inValues(2),String)
            Dim Mjesec As Short = CType(inValues(3),Short)
            Dim VD As Short = CType(inValues(4),Short)
            Dim Vrsta As Short = CType(inValues(5),Short)
            Dim Juzer As String = CType(inValues(6),String)
            Return Me.BeginPopulateGridDnevnihFakturaZaKalkulacije(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The message goes to index 0 and the DataTable to index 1.
        ''' </summary>
        Private Function OnEndPopulateGridDnevnihFakturaZaKalkulacije(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndPopulateGridDnevnihFakturaZaKalkulacije(result, sMessage)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PopulateGridDnevnihFakturaZaKalkulacijeCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnPopulateGridDnevnihFakturaZaKalkulacijeCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridDnevnihFakturaZaKalkulacijeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridDnevnihFakturaZaKalkulacijeCompleted(Me, New PopulateGridDnevnihFakturaZaKalkulacijeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub PopulateGridDnevnihFakturaZaKalkulacijeAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String)
            Me.PopulateGridDnevnihFakturaZaKalkulacijeAsync(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the adapter delegates on first use and queues the seven-value call.
        ''' </summary>
        Public Overloads Sub PopulateGridDnevnihFakturaZaKalkulacijeAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal userState As Object)
            If (Me.onBeginPopulateGridDnevnihFakturaZaKalkulacijeDelegate Is Nothing) Then
                Me.onBeginPopulateGridDnevnihFakturaZaKalkulacijeDelegate = AddressOf Me.OnBeginPopulateGridDnevnihFakturaZaKalkulacije
            End If
            If (Me.onEndPopulateGridDnevnihFakturaZaKalkulacijeDelegate Is Nothing) Then
                Me.onEndPopulateGridDnevnihFakturaZaKalkulacijeDelegate = AddressOf Me.OnEndPopulateGridDnevnihFakturaZaKalkulacije
            End If
            If (Me.onPopulateGridDnevnihFakturaZaKalkulacijeCompletedDelegate Is Nothing) Then
                Me.onPopulateGridDnevnihFakturaZaKalkulacijeCompletedDelegate = AddressOf Me.OnPopulateGridDnevnihFakturaZaKalkulacijeCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPopulateGridDnevnihFakturaZaKalkulacijeDelegate, New Object() {FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer}, Me.onEndPopulateGridDnevnihFakturaZaKalkulacijeDelegate, Me.onPopulateGridDnevnihFakturaZaKalkulacijeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request form of the Prijenosnice variant. It takes the same RobnoPopulateRequest and
        ''' returns the same RobnoResponse as the Kalkulacije operation; only the contract operation
        ''' invoked on the channel differs. A request built for one can therefore be passed to the
        ''' other unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridDnevnihFakturaZaPrijenosnice(ByVal request As LineWin.CloudRM.RobnoPopulateRequest) As LineWin.CloudRM.RobnoResponse Implements LineWin.CloudRM.ICloudRM.PopulateGridDnevnihFakturaZaPrijenosnice
            Return MyBase.Channel.PopulateGridDnevnihFakturaZaPrijenosnice(request)
        End Function
        
        ''' <summary>
        ''' Flattened overload. It fills the seven request fields exactly as the Kalkulacije
        ''' overload does and splits the response into sMessage and the retDS table.
        ''' </summary>
        Public Function PopulateGridDnevnihFakturaZaPrijenosnice(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByRef sMessage As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRM.RobnoPopulateRequest = New LineWin.CloudRM.RobnoPopulateRequest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            ' Through ICloudRM this resolves to the request-typed
            ' PopulateGridDnevnihFakturaZaPrijenosnice above.
            Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).PopulateGridDnevnihFakturaZaPrijenosnice(inValue)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Begin half of the request form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridDnevnihFakturaZaPrijenosnice(ByVal request As LineWin.CloudRM.RobnoPopulateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPopulateGridDnevnihFakturaZaPrijenosnice
            Return MyBase.Channel.BeginPopulateGridDnevnihFakturaZaPrijenosnice(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flattened Begin. It builds the seven-field request and starts the request-typed Begin
        ''' through ICloudRM.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridDnevnihFakturaZaPrijenosnice(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM.RobnoPopulateRequest = New LineWin.CloudRM.RobnoPopulateRequest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            Return CType(Me,LineWin.CloudRM.ICloudRM).BeginPopulateGridDnevnihFakturaZaPrijenosnice(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half of the request form; it returns the whole RobnoResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridDnevnihFakturaZaPrijenosnice(ByVal result As System.IAsyncResult) As LineWin.CloudRM.RobnoResponse Implements LineWin.CloudRM.ICloudRM.EndPopulateGridDnevnihFakturaZaPrijenosnice
            Return MyBase.Channel.EndPopulateGridDnevnihFakturaZaPrijenosnice(result)
        End Function
        
        ''' <summary>
        ''' Flattened End, taking result then sMessage, which returns the retDS table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridDnevnihFakturaZaPrijenosnice(ByVal result As System.IAsyncResult, ByRef sMessage As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).EndPopulateGridDnevnihFakturaZaPrijenosnice(result)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Seven slots in the same positions as the Kalkulacije adapter, with the Short values at
        ''' 1, 3, 4 and 5.
        ''' </summary>
        Private Function OnBeginPopulateGridDnevnihFakturaZaPrijenosnice(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Godina As Short = CType(inValues(1),Short)
            Dim Konto As String = CType(inValues(2),String)
            Dim Mjesec As Short = CType(inValues(3),Short)
            Dim VD As Short = CType(inValues(4),Short)
            Dim Vrsta As Short = CType(inValues(5),Short)
            Dim Juzer As String = CType(inValues(6),String)
            Return Me.BeginPopulateGridDnevnihFakturaZaPrijenosnice(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The message goes to index 0 and the DataTable to index 1.
        ''' </summary>
        Private Function OnEndPopulateGridDnevnihFakturaZaPrijenosnice(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndPopulateGridDnevnihFakturaZaPrijenosnice(result, sMessage)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PopulateGridDnevnihFakturaZaPrijenosniceCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnPopulateGridDnevnihFakturaZaPrijenosniceCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridDnevnihFakturaZaPrijenosniceCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridDnevnihFakturaZaPrijenosniceCompleted(Me, New PopulateGridDnevnihFakturaZaPrijenosniceCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub PopulateGridDnevnihFakturaZaPrijenosniceAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String)
            Me.PopulateGridDnevnihFakturaZaPrijenosniceAsync(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the adapter delegates on first use and queues the call.
        ''' </summary>
        Public Overloads Sub PopulateGridDnevnihFakturaZaPrijenosniceAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal userState As Object)
            If (Me.onBeginPopulateGridDnevnihFakturaZaPrijenosniceDelegate Is Nothing) Then
                Me.onBeginPopulateGridDnevnihFakturaZaPrijenosniceDelegate = AddressOf Me.OnBeginPopulateGridDnevnihFakturaZaPrijenosnice
            End If
            If (Me.onEndPopulateGridDnevnihFakturaZaPrijenosniceDelegate Is Nothing) Then
                Me.onEndPopulateGridDnevnihFakturaZaPrijenosniceDelegate = AddressOf Me.OnEndPopulateGridDnevnihFakturaZaPrijenosnice
            End If
            If (Me.onPopulateGridDnevnihFakturaZaPrijenosniceCompletedDelegate Is Nothing) Then
                Me.onPopulateGridDnevnihFakturaZaPrijenosniceCompletedDelegate = AddressOf Me.OnPopulateGridDnevnihFakturaZaPrijenosniceCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPopulateGridDnevnihFakturaZaPrijenosniceDelegate, New Object() {FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer}, Me.onEndPopulateGridDnevnihFakturaZaPrijenosniceDelegate, Me.onPopulateGridDnevnihFakturaZaPrijenosniceCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous form: FirmaID and a Byte Tip go in and a DataSet comes out. Because Tip is a
        ''' Byte, callers can only pass 0 to 255.
        ''' </summary>
        Public Function PopulateGridTenderaZaIzvjestaj(ByVal FirmaID As String, ByVal Tip As Byte) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.PopulateGridTenderaZaIzvjestaj
            Return MyBase.Channel.PopulateGridTenderaZaIzvjestaj(FirmaID, Tip)
        End Function
        
        ''' <summary>
        ''' Begin half. It returns the IAsyncResult for EndPopulateGridTenderaZaIzvjestaj.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridTenderaZaIzvjestaj(ByVal FirmaID As String, ByVal Tip As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPopulateGridTenderaZaIzvjestaj
            Return MyBase.Channel.BeginPopulateGridTenderaZaIzvjestaj(FirmaID, Tip, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half. It waits if needed and returns the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridTenderaZaIzvjestaj(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndPopulateGridTenderaZaIzvjestaj
            Return MyBase.Channel.EndPopulateGridTenderaZaIzvjestaj(result)
        End Function
        
        ''' <summary>
        ''' Two slots: FirmaID 0 and Tip 1.
        ''' </summary>
        Private Function OnBeginPopulateGridTenderaZaIzvjestaj(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' CType to Byte range-checks the boxed value. A Byte converts directly, but a boxed
            ' Integer 300 in this slot would throw OverflowException here.
            Dim Tip As Byte = CType(inValues(1),Byte)
            Return Me.BeginPopulateGridTenderaZaIzvjestaj(FirmaID, Tip, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Results holds only the DataSet, at index 0.
        ''' </summary>
        Private Function OnEndPopulateGridTenderaZaIzvjestaj(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPopulateGridTenderaZaIzvjestaj(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises PopulateGridTenderaZaIzvjestajCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnPopulateGridTenderaZaIzvjestajCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridTenderaZaIzvjestajCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridTenderaZaIzvjestajCompleted(Me, New PopulateGridTenderaZaIzvjestajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub PopulateGridTenderaZaIzvjestajAsync(ByVal FirmaID As String, ByVal Tip As Byte)
            Me.PopulateGridTenderaZaIzvjestajAsync(FirmaID, Tip, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the adapter delegates on first use and queues the two-value call.
        ''' </summary>
        Public Overloads Sub PopulateGridTenderaZaIzvjestajAsync(ByVal FirmaID As String, ByVal Tip As Byte, ByVal userState As Object)
            If (Me.onBeginPopulateGridTenderaZaIzvjestajDelegate Is Nothing) Then
                Me.onBeginPopulateGridTenderaZaIzvjestajDelegate = AddressOf Me.OnBeginPopulateGridTenderaZaIzvjestaj
            End If
            If (Me.onEndPopulateGridTenderaZaIzvjestajDelegate Is Nothing) Then
                Me.onEndPopulateGridTenderaZaIzvjestajDelegate = AddressOf Me.OnEndPopulateGridTenderaZaIzvjestaj
            End If
            If (Me.onPopulateGridTenderaZaIzvjestajCompletedDelegate Is Nothing) Then
                Me.onPopulateGridTenderaZaIzvjestajCompletedDelegate = AddressOf Me.OnPopulateGridTenderaZaIzvjestajCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPopulateGridTenderaZaIzvjestajDelegate, New Object() {FirmaID, Tip}, Me.onEndPopulateGridTenderaZaIzvjestajDelegate, Me.onPopulateGridTenderaZaIzvjestajCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous form with four inputs (FirmaID, zaPartnera, naDan and the Byte iTip) and a
        ''' DataSet result.
        ''' </summary>
        Public Function PopulateTenderiZaRobno(ByVal FirmaID As String, ByVal zaPartnera As String, ByVal naDan As Date, ByVal iTip As Byte) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.PopulateTenderiZaRobno
            Return MyBase.Channel.PopulateTenderiZaRobno(FirmaID, zaPartnera, naDan, iTip)
        End Function
        
        ''' <summary>
        ''' Begin half. It returns the IAsyncResult for EndPopulateTenderiZaRobno.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateTenderiZaRobno(ByVal FirmaID As String, ByVal zaPartnera As String, ByVal naDan As Date, ByVal iTip As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPopulateTenderiZaRobno
            Return MyBase.Channel.BeginPopulateTenderiZaRobno(FirmaID, zaPartnera, naDan, iTip, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half; it returns the DataSet from the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateTenderiZaRobno(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndPopulateTenderiZaRobno
            Return MyBase.Channel.EndPopulateTenderiZaRobno(result)
        End Function
        
        ''' <summary>
        ''' Four slots: FirmaID 0, zaPartnera 1, naDan 2, iTip 3.
        ''' </summary>
        Private Function OnBeginPopulateTenderiZaRobno(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim zaPartnera As String = CType(inValues(1),String)
            Dim naDan As Date = CType(inValues(2),Date)
            Dim iTip As Byte = CType(inValues(3),Byte)
            Return Me.BeginPopulateTenderiZaRobno(FirmaID, zaPartnera, naDan, iTip, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Results holds only the DataSet, at index 0.
        ''' </summary>
        Private Function OnEndPopulateTenderiZaRobno(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPopulateTenderiZaRobno(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises PopulateTenderiZaRobnoCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnPopulateTenderiZaRobnoCompleted(ByVal state As Object)
            If (Not (Me.PopulateTenderiZaRobnoCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateTenderiZaRobnoCompleted(Me, New PopulateTenderiZaRobnoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub PopulateTenderiZaRobnoAsync(ByVal FirmaID As String, ByVal zaPartnera As String, ByVal naDan As Date, ByVal iTip As Byte)
            Me.PopulateTenderiZaRobnoAsync(FirmaID, zaPartnera, naDan, iTip, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the adapter delegates on first use and queues the four-value call.
        ''' </summary>
        Public Overloads Sub PopulateTenderiZaRobnoAsync(ByVal FirmaID As String, ByVal zaPartnera As String, ByVal naDan As Date, ByVal iTip As Byte, ByVal userState As Object)
            If (Me.onBeginPopulateTenderiZaRobnoDelegate Is Nothing) Then
                Me.onBeginPopulateTenderiZaRobnoDelegate = AddressOf Me.OnBeginPopulateTenderiZaRobno
            End If
            If (Me.onEndPopulateTenderiZaRobnoDelegate Is Nothing) Then
                Me.onEndPopulateTenderiZaRobnoDelegate = AddressOf Me.OnEndPopulateTenderiZaRobno
            End If
            If (Me.onPopulateTenderiZaRobnoCompletedDelegate Is Nothing) Then
                Me.onPopulateTenderiZaRobnoCompletedDelegate = AddressOf Me.OnPopulateTenderiZaRobnoCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPopulateTenderiZaRobnoDelegate, New Object() {FirmaID, zaPartnera, naDan, iTip}, Me.onEndPopulateTenderiZaRobnoDelegate, Me.onPopulateTenderiZaRobnoCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request form: an EvidReq goes in and a RobnoResponseDS comes back. The table in that
        ''' response is read from returnDS, not from retDS as on RobnoResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PregledSerijskihBrojeva(ByVal request As LineWin.CloudRM.EvidReq) As LineWin.CloudRM.RobnoResponseDS Implements LineWin.CloudRM.ICloudRM.PregledSerijskihBrojeva
            Return MyBase.Channel.PregledSerijskihBrojeva(request)
        End Function
        
        ''' <summary>
        ''' Flattened overload. It copies the eight inputs into a new EvidReq and calls the request
        ''' form through ICloudRM. It returns the returnDS DataSet and sets sMessage from the same
        ''' response.
        ''' </summary>
        Public Function PregledSerijskihBrojeva(ByVal FirmaID As String, ByVal zaSifru As String, ByVal staID As Integer, ByVal zagID As Integer, ByVal iNacin As Byte, ByVal DatumNaDan As Date, ByVal ulaziIzlazi As Byte, ByVal sklad_OdobrenjeID As Integer, ByRef sMessage As String) As System.Data.DataSet
            Dim inValue As LineWin.CloudRM.EvidReq = New LineWin.CloudRM.EvidReq()
            inValue.FirmaID = FirmaID
            inValue.zaSifru = zaSifru
            inValue.staID = staID
            inValue.zagID = zagID
            inValue.iNacin = iNacin
            inValue.DatumNaDan = DatumNaDan
            inValue.ulaziIzlazi = ulaziIzlazi
            inValue.sklad_OdobrenjeID = sklad_OdobrenjeID
            ' Through ICloudRM this resolves to the request-typed PregledSerijskihBrojeva above.
            Dim retVal As LineWin.CloudRM.RobnoResponseDS = CType(Me,LineWin.CloudRM.ICloudRM).PregledSerijskihBrojeva(inValue)
            sMessage = retVal.sMessage
            Return retVal.returnDS
        End Function
        
        ''' <summary>
        ''' Begin half of the request form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPregledSerijskihBrojeva(ByVal request As LineWin.CloudRM.EvidReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPregledSerijskihBrojeva
            Return MyBase.Channel.BeginPregledSerijskihBrojeva(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flattened Begin. It fills the same eight EvidReq fields and starts the request-typed
        ''' Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPregledSerijskihBrojeva(ByVal FirmaID As String, ByVal zaSifru As String, ByVal staID As Integer, ByVal zagID As Integer, ByVal iNacin As Byte, ByVal DatumNaDan As Date, ByVal ulaziIzlazi As Byte, ByVal sklad_OdobrenjeID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM.EvidReq = New LineWin.CloudRM.EvidReq()
            inValue.FirmaID = FirmaID
            inValue.zaSifru = zaSifru
            inValue.staID = staID
            inValue.zagID = zagID
            inValue.iNacin = iNacin
            inValue.DatumNaDan = DatumNaDan
            inValue.ulaziIzlazi = ulaziIzlazi
            inValue.sklad_OdobrenjeID = sklad_OdobrenjeID
            Return CType(Me,LineWin.CloudRM.ICloudRM).BeginPregledSerijskihBrojeva(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half of the request form; it returns the whole RobnoResponseDS.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPregledSerijskihBrojeva(ByVal result As System.IAsyncResult) As LineWin.CloudRM.RobnoResponseDS Implements LineWin.CloudRM.ICloudRM.EndPregledSerijskihBrojeva
            Return MyBase.Channel.EndPregledSerijskihBrojeva(result)
        End Function
        
        ''' <summary>
        ''' Flattened End, taking result then sMessage, which returns the returnDS DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPregledSerijskihBrojeva(ByVal result As System.IAsyncResult, ByRef sMessage As String) As System.Data.DataSet
            Dim retVal As LineWin.CloudRM.RobnoResponseDS = CType(Me,LineWin.CloudRM.ICloudRM).EndPregledSerijskihBrojeva(result)
            sMessage = retVal.sMessage
            Return retVal.returnDS
        End Function
        
        ''' <summary>
        ''' Eight slots, 0 to 7. staID, zagID and sklad_OdobrenjeID are Integer at 2, 3 and 7, and
        ''' iNacin and ulaziIzlazi are Byte at 4 and 6. A boxed Integer 256 at either Byte slot
        ''' would throw OverflowException.
        ''' </summary>
        Private Function OnBeginPregledSerijskihBrojeva(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim zaSifru As String = CType(inValues(1),String)
            Dim staID As Integer = CType(inValues(2),Integer)
            Dim zagID As Integer = CType(inValues(3),Integer)
            Dim iNacin As Byte = CType(inValues(4),Byte)
            Dim DatumNaDan As Date = CType(inValues(5),Date)
            Dim ulaziIzlazi As Byte = CType(inValues(6),Byte)
            Dim sklad_OdobrenjeID As Integer = CType(inValues(7),Integer)
            Return Me.BeginPregledSerijskihBrojeva(FirmaID, zaSifru, staID, zagID, iNacin, DatumNaDan, ulaziIzlazi, sklad_OdobrenjeID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The message goes to index 0 and the DataSet to index 1.
        ''' </summary>
        Private Function OnEndPregledSerijskihBrojeva(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndPregledSerijskihBrojeva(result, sMessage)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PregledSerijskihBrojevaCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnPregledSerijskihBrojevaCompleted(ByVal state As Object)
            If (Not (Me.PregledSerijskihBrojevaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PregledSerijskihBrojevaCompleted(Me, New PregledSerijskihBrojevaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without correlation state. It passes the eight inputs with Nothing as the ninth
        ''' argument in the userState position.
        ''' </summary>
        Public Overloads Sub PregledSerijskihBrojevaAsync(ByVal FirmaID As String, ByVal zaSifru As String, ByVal staID As Integer, ByVal zagID As Integer, ByVal iNacin As Byte, ByVal DatumNaDan As Date, ByVal ulaziIzlazi As Byte, ByVal sklad_OdobrenjeID As Integer)
            Me.PregledSerijskihBrojevaAsync(FirmaID, zaSifru, staID, zagID, iNacin, DatumNaDan, ulaziIzlazi, sklad_OdobrenjeID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Request form: a RobnoPrintReportsReq goes in and a RobnoResponseDS comes back. It
        ''' implements the ICloudRM member that the flattened overloads call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PrintReports(ByVal request As LineWin.CloudRM.RobnoPrintReportsReq) As LineWin.CloudRM.RobnoResponseDS Implements LineWin.CloudRM.ICloudRM.PrintReports
            Return MyBase.Channel.PrintReports(request)
        End Function
        
        ''' <summary>
        ''' Flattened overload. It fills FirmaID, RMZ_ID and xSort in a new RobnoPrintReportsReq,
        ''' then returns the returnDS DataSet and sets sMessage from the response.
        ''' </summary>
        Public Function PrintReports(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal xSort As String, ByRef sMessage As String) As System.Data.DataSet
            Dim inValue As LineWin.CloudRM.RobnoPrintReportsReq = New LineWin.CloudRM.RobnoPrintReportsReq()
            inValue.FirmaID = FirmaID
            inValue.RMZ_ID = RMZ_ID
            inValue.xSort = xSort
            ' Through ICloudRM this resolves to the request-typed PrintReports above.
            Dim retVal As LineWin.CloudRM.RobnoResponseDS = CType(Me,LineWin.CloudRM.ICloudRM).PrintReports(inValue)
            sMessage = retVal.sMessage
            Return retVal.returnDS
        End Function
        
        ''' <summary>
        ''' Begin half of the request form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrintReports(ByVal request As LineWin.CloudRM.RobnoPrintReportsReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPrintReports
            Return MyBase.Channel.BeginPrintReports(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flattened Begin. It builds the three-field request and starts the request-typed Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrintReports(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal xSort As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM.RobnoPrintReportsReq = New LineWin.CloudRM.RobnoPrintReportsReq()
            inValue.FirmaID = FirmaID
            inValue.RMZ_ID = RMZ_ID
            inValue.xSort = xSort
            Return CType(Me,LineWin.CloudRM.ICloudRM).BeginPrintReports(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half of the request form; it returns the whole RobnoResponseDS.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrintReports(ByVal result As System.IAsyncResult) As LineWin.CloudRM.RobnoResponseDS Implements LineWin.CloudRM.ICloudRM.EndPrintReports
            Return MyBase.Channel.EndPrintReports(result)
        End Function
        
        ''' <summary>
        ''' Flattened End, taking result then sMessage, which returns the returnDS DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrintReports(ByVal result As System.IAsyncResult, ByRef sMessage As String) As System.Data.DataSet
            Dim retVal As LineWin.CloudRM.RobnoResponseDS = CType(Me,LineWin.CloudRM.ICloudRM).EndPrintReports(result)
            sMessage = retVal.sMessage
            Return retVal.returnDS
        End Function
        
        ''' <summary>
        ''' Synchronous form. The ByRef sOdgovor plays the part sMessage plays elsewhere: it is sent
        ''' with the request and rewritten from the reply. OdDat and DoDat are passed exactly as
        ''' given, with no check of their order on this side.
        ''' </summary>
        Public Function Report_TopArtikli(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short, ByVal VS As Short, ByRef sOdgovor As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.Report_TopArtikli
            Return MyBase.Channel.Report_TopArtikli(FirmaID, OdDat, DoDat, Vrsta, VS, sOdgovor)
        End Function
        
        ''' <summary>
        ''' Begin half. callback and asyncState follow the ByRef sOdgovor.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_TopArtikli(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short, ByVal VS As Short, ByRef sOdgovor As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginReport_TopArtikli
            Return MyBase.Channel.BeginReport_TopArtikli(FirmaID, OdDat, DoDat, Vrsta, VS, sOdgovor, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half, with sOdgovor before result. It fills sOdgovor and returns the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_TopArtikli(ByRef sOdgovor As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndReport_TopArtikli
            Return MyBase.Channel.EndReport_TopArtikli(sOdgovor, result)
        End Function
        
        ''' <summary>
        ''' Six slots: FirmaID 0, OdDat 1, DoDat 2, Vrsta 3, VS 4, sOdgovor 5. The two Dates sit
        ''' next to each other and pass the cast in either order.
        ''' </summary>
        Private Function OnBeginReport_TopArtikli(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim OdDat As Date = CType(inValues(1),Date)
            Dim DoDat As Date = CType(inValues(2),Date)
            Dim Vrsta As Short = CType(inValues(3),Short)
            Dim VS As Short = CType(inValues(4),Short)
            Dim sOdgovor As String = CType(inValues(5),String)
            Return Me.BeginReport_TopArtikli(FirmaID, OdDat, DoDat, Vrsta, VS, sOdgovor, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sOdgovor goes to index 0 and the DataSet to index 1, the same layout the sMessage
        ''' adapters use.
        ''' </summary>
        Private Function OnEndReport_TopArtikli(ByVal result As System.IAsyncResult) As Object()
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndReport_TopArtikli(sOdgovor, result)
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Report_TopArtikliCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnReport_TopArtikliCompleted(ByVal state As Object)
            If (Not (Me.Report_TopArtikliCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_TopArtikliCompleted(Me, New Report_TopArtikliCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub Report_TopArtikliAsync(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short, ByVal VS As Short, ByVal sOdgovor As String)
            Me.Report_TopArtikliAsync(FirmaID, OdDat, DoDat, Vrsta, VS, sOdgovor, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the adapter delegates on first use. sOdgovor is ByVal here, so the reply's value
        ''' arrives in e.Results.
        ''' </summary>
        Public Overloads Sub Report_TopArtikliAsync(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short, ByVal VS As Short, ByVal sOdgovor As String, ByVal userState As Object)
            If (Me.onBeginReport_TopArtikliDelegate Is Nothing) Then
                Me.onBeginReport_TopArtikliDelegate = AddressOf Me.OnBeginReport_TopArtikli
            End If
            If (Me.onEndReport_TopArtikliDelegate Is Nothing) Then
                Me.onEndReport_TopArtikliDelegate = AddressOf Me.OnEndReport_TopArtikli
            End If
            If (Me.onReport_TopArtikliCompletedDelegate Is Nothing) Then
                Me.onReport_TopArtikliCompletedDelegate = AddressOf Me.OnReport_TopArtikliCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginReport_TopArtikliDelegate, New Object() {FirmaID, OdDat, DoDat, Vrsta, VS, sOdgovor}, Me.onEndReport_TopArtikliDelegate, Me.onReport_TopArtikliCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous form with seventeen inputs, no ByRef arguments and a String result. Nine of
        ''' the inputs are Short, and the four active_ values are Long. Each is passed to the
        ''' channel unchanged, in contract order.
        ''' </summary>
        Public Function SaveJob(ByVal FirmaID As String, ByVal JOB_ID As System.Guid, ByVal SCH_FAZID As Integer, ByVal SCH_Faktura_Broj As String, ByVal SCH_Faktura_Godina As Short, ByVal SCH_Faktura_Skladiste As Short, ByVal enabled As Short, ByVal freq_type As Short, ByVal freq_interval As Short, ByVal freq_subday_type As Short, ByVal freq_subday_interval As Short, ByVal freq_relative_interval As Short, ByVal freq_recurrence_factor As Short, ByVal active_start_date As Long, ByVal active_end_date As Long, ByVal active_start_time As Long, ByVal active_end_time As Long) As String Implements LineWin.CloudRM.ICloudRM.SaveJob
            Return MyBase.Channel.SaveJob(FirmaID, JOB_ID, SCH_FAZID, SCH_Faktura_Broj, SCH_Faktura_Godina, SCH_Faktura_Skladiste, enabled, freq_type, freq_interval, freq_subday_type, freq_subday_interval, freq_relative_interval, freq_recurrence_factor, active_start_date, active_end_date, active_start_time, active_end_time)
        End Function
        
        ''' <summary>
        ''' Begin half. callback and asyncState follow the seventeen inputs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSaveJob(ByVal FirmaID As String, ByVal JOB_ID As System.Guid, ByVal SCH_FAZID As Integer, ByVal SCH_Faktura_Broj As String, ByVal SCH_Faktura_Godina As Short, ByVal SCH_Faktura_Skladiste As Short, ByVal enabled As Short, ByVal freq_type As Short, ByVal freq_interval As Short, ByVal freq_subday_type As Short, ByVal freq_subday_interval As Short, ByVal freq_relative_interval As Short, ByVal freq_recurrence_factor As Short, ByVal active_start_date As Long, ByVal active_end_date As Long, ByVal active_start_time As Long, ByVal active_end_time As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginSaveJob
            Return MyBase.Channel.BeginSaveJob(FirmaID, JOB_ID, SCH_FAZID, SCH_Faktura_Broj, SCH_Faktura_Godina, SCH_Faktura_Skladiste, enabled, freq_type, freq_interval, freq_subday_type, freq_subday_interval, freq_relative_interval, freq_recurrence_factor, active_start_date, active_end_date, active_start_time, active_end_time, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half; it returns the String from the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSaveJob(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndSaveJob
            Return MyBase.Channel.EndSaveJob(result)
        End Function
        
        ''' <summary>
        ''' Seventeen slots, 0 to 16. FirmaID 0, JOB_ID 1, SCH_FAZID 2, SCH_Faktura_Broj 3,
        ''' SCH_Faktura_Godina 4 and SCH_Faktura_Skladiste 5 come first. They are followed by
        ''' enabled 6, freq_type 7 through freq_recurrence_factor 12, and active_start_date 13
        ''' through active_end_time 16.
        ''' </summary>
        Private Function OnBeginSaveJob(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim JOB_ID As System.Guid = CType(inValues(1),System.Guid)
            Dim SCH_FAZID As Integer = CType(inValues(2),Integer)
            Dim SCH_Faktura_Broj As String = CType(inValues(3),String)
            Dim SCH_Faktura_Godina As Short = CType(inValues(4),Short)
            Dim SCH_Faktura_Skladiste As Short = CType(inValues(5),Short)
            Dim enabled As Short = CType(inValues(6),Short)
            ' The Short slots are range-checked by CType. A boxed Integer 40000 landing at index 7
            ' would throw OverflowException, because it exceeds the Short maximum of 32767.
            Dim freq_type As Short = CType(inValues(7),Short)
            Dim freq_interval As Short = CType(inValues(8),Short)
            Dim freq_subday_type As Short = CType(inValues(9),Short)
            Dim freq_subday_interval As Short = CType(inValues(10),Short)
            Dim freq_relative_interval As Short = CType(inValues(11),Short)
            Dim freq_recurrence_factor As Short = CType(inValues(12),Short)
            ' Long slots accept any boxed Integer or Long without loss, so a value shifted into
            ' them from a Short or Integer slot would not be caught here.
            Dim active_start_date As Long = CType(inValues(13),Long)
            Dim active_end_date As Long = CType(inValues(14),Long)
            Dim active_start_time As Long = CType(inValues(15),Long)
            Dim active_end_time As Long = CType(inValues(16),Long)
            Return Me.BeginSaveJob(FirmaID, JOB_ID, SCH_FAZID, SCH_Faktura_Broj, SCH_Faktura_Godina, SCH_Faktura_Skladiste, enabled, freq_type, freq_interval, freq_subday_type, freq_subday_interval, freq_relative_interval, freq_recurrence_factor, active_start_date, active_end_date, active_start_time, active_end_time, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Results holds only the String, at index 0.
        ''' </summary>
        Private Function OnEndSaveJob(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndSaveJob(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises SaveJobCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnSaveJobCompleted(ByVal state As Object)
            If (Not (Me.SaveJobCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent SaveJobCompleted(Me, New SaveJobCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub SaveJobAsync(ByVal FirmaID As String, ByVal JOB_ID As System.Guid, ByVal SCH_FAZID As Integer, ByVal SCH_Faktura_Broj As String, ByVal SCH_Faktura_Godina As Short, ByVal SCH_Faktura_Skladiste As Short, ByVal enabled As Short, ByVal freq_type As Short, ByVal freq_interval As Short, ByVal freq_subday_type As Short, ByVal freq_subday_interval As Short, ByVal freq_relative_interval As Short, ByVal freq_recurrence_factor As Short, ByVal active_start_date As Long, ByVal active_end_date As Long, ByVal active_start_time As Long, ByVal active_end_time As Long)
            Me.SaveJobAsync(FirmaID, JOB_ID, SCH_FAZID, SCH_Faktura_Broj, SCH_Faktura_Godina, SCH_Faktura_Skladiste, enabled, freq_type, freq_interval, freq_subday_type, freq_subday_interval, freq_relative_interval, freq_recurrence_factor, active_start_date, active_end_date, active_start_time, active_end_time, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the adapter delegates on first use and queues the seventeen-value call.
        ''' </summary>
        Public Overloads Sub SaveJobAsync(ByVal FirmaID As String, ByVal JOB_ID As System.Guid, ByVal SCH_FAZID As Integer, ByVal SCH_Faktura_Broj As String, ByVal SCH_Faktura_Godina As Short, ByVal SCH_Faktura_Skladiste As Short, ByVal enabled As Short, ByVal freq_type As Short, ByVal freq_interval As Short, ByVal freq_subday_type As Short, ByVal freq_subday_interval As Short, ByVal freq_relative_interval As Short, ByVal freq_recurrence_factor As Short, ByVal active_start_date As Long, ByVal active_end_date As Long, ByVal active_start_time As Long, ByVal active_end_time As Long, ByVal userState As Object)
            If (Me.onBeginSaveJobDelegate Is Nothing) Then
                Me.onBeginSaveJobDelegate = AddressOf Me.OnBeginSaveJob
            End If
            If (Me.onEndSaveJobDelegate Is Nothing) Then
                Me.onEndSaveJobDelegate = AddressOf Me.OnEndSaveJob
            End If
            If (Me.onSaveJobCompletedDelegate Is Nothing) Then
                Me.onSaveJobCompletedDelegate = AddressOf Me.OnSaveJobCompleted
            End If
            ' The seventeen values are boxed in the order OnBeginSaveJob reads them.
            MyBase.InvokeAsync(Me.onBeginSaveJobDelegate, New Object() {FirmaID, JOB_ID, SCH_FAZID, SCH_Faktura_Broj, SCH_Faktura_Godina, SCH_Faktura_Skladiste, enabled, freq_type, freq_interval, freq_subday_type, freq_subday_interval, freq_relative_interval, freq_recurrence_factor, active_start_date, active_end_date, active_start_time, active_end_time}, Me.onEndSaveJobDelegate, Me.onSaveJobCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous form: FirmaID and an Integer ID go in and an Integer comes back, with no
        ''' ByRef outputs.
        ''' </summary>
        Public Function SerijskiSingleBrisi(ByVal FirmaID As String, ByVal ID As Integer) As Integer Implements LineWin.CloudRM.ICloudRM.SerijskiSingleBrisi
            Return MyBase.Channel.SerijskiSingleBrisi(FirmaID, ID)
        End Function
        
        ''' <summary>
        ''' Begin half. It returns the IAsyncResult for EndSerijskiSingleBrisi.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSerijskiSingleBrisi(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginSerijskiSingleBrisi
            Return MyBase.Channel.BeginSerijskiSingleBrisi(FirmaID, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half; it returns the Integer from the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSerijskiSingleBrisi(ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudRM.ICloudRM.EndSerijskiSingleBrisi
            Return MyBase.Channel.EndSerijskiSingleBrisi(result)
        End Function
        
        ''' <summary>
        ''' Two slots: FirmaID 0 and ID 1.
        ''' </summary>
        Private Function OnBeginSerijskiSingleBrisi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginSerijskiSingleBrisi(FirmaID, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Results holds only the Integer, at index 0.
        ''' </summary>
        Private Function OnEndSerijskiSingleBrisi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Integer = Me.EndSerijskiSingleBrisi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises SerijskiSingleBrisiCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnSerijskiSingleBrisiCompleted(ByVal state As Object)
            If (Not (Me.SerijskiSingleBrisiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent SerijskiSingleBrisiCompleted(Me, New SerijskiSingleBrisiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub SerijskiSingleBrisiAsync(ByVal FirmaID As String, ByVal ID As Integer)
            Me.SerijskiSingleBrisiAsync(FirmaID, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the adapter delegates on first use and queues the two-value call.
        ''' </summary>
        Public Overloads Sub SerijskiSingleBrisiAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginSerijskiSingleBrisiDelegate Is Nothing) Then
                Me.onBeginSerijskiSingleBrisiDelegate = AddressOf Me.OnBeginSerijskiSingleBrisi
            End If
            If (Me.onEndSerijskiSingleBrisiDelegate Is Nothing) Then
                Me.onEndSerijskiSingleBrisiDelegate = AddressOf Me.OnEndSerijskiSingleBrisi
            End If
            If (Me.onSerijskiSingleBrisiCompletedDelegate Is Nothing) Then
                Me.onSerijskiSingleBrisiCompletedDelegate = AddressOf Me.OnSerijskiSingleBrisiCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSerijskiSingleBrisiDelegate, New Object() {FirmaID, ID}, Me.onEndSerijskiSingleBrisiDelegate, Me.onSerijskiSingleBrisiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous form with seventeen arguments, the last of which is the ByRef sMessage that
        ''' is sent and rewritten. Ulaz and Izlaz are Decimal, and DatDok and Rok are Date. The
        ''' Integer result comes from the channel unchanged.
        ''' </summary>
        Public Function SerijskiSingleSave(ByVal FirmaID As String, ByVal ID As Integer, ByVal StaID As Integer, ByVal Sifra As String, ByVal SerBr As String, ByVal Sklad As Short, ByVal Dok As String, ByVal DatDok As Date, ByVal Ulaz As Decimal, ByVal Izlaz As Decimal, ByVal Garancija As Short, ByVal VD As Short, ByVal ZagID As Integer, ByVal Tip As Short, ByVal CT As String, ByVal Rok As Date, ByRef sMessage As String) As Integer Implements LineWin.CloudRM.ICloudRM.SerijskiSingleSave
            Return MyBase.Channel.SerijskiSingleSave(FirmaID, ID, StaID, Sifra, SerBr, Sklad, Dok, DatDok, Ulaz, Izlaz, Garancija, VD, ZagID, Tip, CT, Rok, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half. callback and asyncState follow the ByRef sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSerijskiSingleSave(ByVal FirmaID As String, ByVal ID As Integer, ByVal StaID As Integer, ByVal Sifra As String, ByVal SerBr As String, ByVal Sklad As Short, ByVal Dok As String, ByVal DatDok As Date, ByVal Ulaz As Decimal, ByVal Izlaz As Decimal, ByVal Garancija As Short, ByVal VD As Short, ByVal ZagID As Integer, ByVal Tip As Short, ByVal CT As String, ByVal Rok As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginSerijskiSingleSave
            Return MyBase.Channel.BeginSerijskiSingleSave(FirmaID, ID, StaID, Sifra, SerBr, Sklad, Dok, DatDok, Ulaz, Izlaz, Garancija, VD, ZagID, Tip, CT, Rok, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half, with sMessage before result. It fills the message and returns the Integer.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSerijskiSingleSave(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudRM.ICloudRM.EndSerijskiSingleSave
            Return MyBase.Channel.EndSerijskiSingleSave(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Seventeen slots, 0 to 16, with sMessage at 16. Ulaz and Izlaz sit together at 8 and 9,
        ''' as Decimal values that pass the cast in either order.
        ''' </summary>
        Private Function OnBeginSerijskiSingleSave(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Dim StaID As Integer = CType(inValues(2),Integer)
            Dim Sifra As String = CType(inValues(3),String)
            Dim SerBr As String = CType(inValues(4),String)
            Dim Sklad As Short = CType(inValues(5),Short)
            Dim Dok As String = CType(inValues(6),String)
            Dim DatDok As Date = CType(inValues(7),Date)
            Dim Ulaz As Decimal = CType(inValues(8),Decimal)
            Dim Izlaz As Decimal = CType(inValues(9),Decimal)
            Dim Garancija As Short = CType(inValues(10),Short)
            Dim VD As Short = CType(inValues(11),Short)
            Dim ZagID As Integer = CType(inValues(12),Integer)
            Dim Tip As Short = CType(inValues(13),Short)
            Dim CT As String = CType(inValues(14),String)
            Dim Rok As Date = CType(inValues(15),Date)
            Dim sMessage As String = CType(inValues(16),String)
            Return Me.BeginSerijskiSingleSave(FirmaID, ID, StaID, Sifra, SerBr, Sklad, Dok, DatDok, Ulaz, Izlaz, Garancija, VD, ZagID, Tip, CT, Rok, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The message goes to index 0 and the Integer to index 1.
        ''' </summary>
        Private Function OnEndSerijskiSingleSave(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Integer = Me.EndSerijskiSingleSave(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises SerijskiSingleSaveCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnSerijskiSingleSaveCompleted(ByVal state As Object)
            If (Not (Me.SerijskiSingleSaveCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent SerijskiSingleSaveCompleted(Me, New SerijskiSingleSaveCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub SerijskiSingleSaveAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal StaID As Integer, ByVal Sifra As String, ByVal SerBr As String, ByVal Sklad As Short, ByVal Dok As String, ByVal DatDok As Date, ByVal Ulaz As Decimal, ByVal Izlaz As Decimal, ByVal Garancija As Short, ByVal VD As Short, ByVal ZagID As Integer, ByVal Tip As Short, ByVal CT As String, ByVal Rok As Date, ByVal sMessage As String)
            Me.SerijskiSingleSaveAsync(FirmaID, ID, StaID, Sifra, SerBr, Sklad, Dok, DatDok, Ulaz, Izlaz, Garancija, VD, ZagID, Tip, CT, Rok, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the adapter delegates on first use. sMessage is ByVal, so the reply's message
        ''' arrives in e.Results.
        ''' </summary>
        Public Overloads Sub SerijskiSingleSaveAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal StaID As Integer, ByVal Sifra As String, ByVal SerBr As String, ByVal Sklad As Short, ByVal Dok As String, ByVal DatDok As Date, ByVal Ulaz As Decimal, ByVal Izlaz As Decimal, ByVal Garancija As Short, ByVal VD As Short, ByVal ZagID As Integer, ByVal Tip As Short, ByVal CT As String, ByVal Rok As Date, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginSerijskiSingleSaveDelegate Is Nothing) Then
                Me.onBeginSerijskiSingleSaveDelegate = AddressOf Me.OnBeginSerijskiSingleSave
            End If
            If (Me.onEndSerijskiSingleSaveDelegate Is Nothing) Then
                Me.onEndSerijskiSingleSaveDelegate = AddressOf Me.OnEndSerijskiSingleSave
            End If
            If (Me.onSerijskiSingleSaveCompletedDelegate Is Nothing) Then
                Me.onSerijskiSingleSaveCompletedDelegate = AddressOf Me.OnSerijskiSingleSaveCompleted
            End If
            ' sMessage is boxed last, at index 16, matching OnBeginSerijskiSingleSave.
            MyBase.InvokeAsync(Me.onBeginSerijskiSingleSaveDelegate, New Object() {FirmaID, ID, StaID, Sifra, SerBr, Sklad, Dok, DatDok, Ulaz, Izlaz, Garancija, VD, ZagID, Tip, CT, Rok, sMessage}, Me.onEndSerijskiSingleSaveDelegate, Me.onSerijskiSingleSaveCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous form: a DataSet is sent along with Firma, Zags and the Byte iTip, and a
        ''' String comes back.
        ''' </summary>
        Public Function Serijski_Snimi_DT_ZagID(ByVal Firma As String, ByVal Zags As String, ByVal DS As System.Data.DataSet, ByVal iTip As Byte) As String Implements LineWin.CloudRM.ICloudRM.Serijski_Snimi_DT_ZagID
            Return MyBase.Channel.Serijski_Snimi_DT_ZagID(Firma, Zags, DS, iTip)
        End Function
        
        ''' <summary>
        ''' Begin half. It returns the IAsyncResult for EndSerijski_Snimi_DT_ZagID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSerijski_Snimi_DT_ZagID(ByVal Firma As String, ByVal Zags As String, ByVal DS As System.Data.DataSet, ByVal iTip As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginSerijski_Snimi_DT_ZagID
            Return MyBase.Channel.BeginSerijski_Snimi_DT_ZagID(Firma, Zags, DS, iTip, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half; it returns the String from the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSerijski_Snimi_DT_ZagID(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndSerijski_Snimi_DT_ZagID
            Return MyBase.Channel.EndSerijski_Snimi_DT_ZagID(result)
        End Function
        
        ''' <summary>
        ''' Four slots: Firma 0, Zags 1, DS 2, iTip 3.
        ''' </summary>
        Private Function OnBeginSerijski_Snimi_DT_ZagID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Zags As String = CType(inValues(1),String)
            ' The cast to DataSet is a reference conversion, so the object passed on is the
            ' caller's own DataSet and not a copy.
            Dim DS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Dim iTip As Byte = CType(inValues(3),Byte)
            Return Me.BeginSerijski_Snimi_DT_ZagID(Firma, Zags, DS, iTip, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Results holds only the String, at index 0.
        ''' </summary>
        Private Function OnEndSerijski_Snimi_DT_ZagID(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndSerijski_Snimi_DT_ZagID(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Serijski_Snimi_DT_ZagIDCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnSerijski_Snimi_DT_ZagIDCompleted(ByVal state As Object)
            If (Not (Me.Serijski_Snimi_DT_ZagIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Serijski_Snimi_DT_ZagIDCompleted(Me, New Serijski_Snimi_DT_ZagIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub Serijski_Snimi_DT_ZagIDAsync(ByVal Firma As String, ByVal Zags As String, ByVal DS As System.Data.DataSet, ByVal iTip As Byte)
            Me.Serijski_Snimi_DT_ZagIDAsync(Firma, Zags, DS, iTip, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the adapter delegates on first use and queues the call.
        ''' </summary>
        Public Overloads Sub Serijski_Snimi_DT_ZagIDAsync(ByVal Firma As String, ByVal Zags As String, ByVal DS As System.Data.DataSet, ByVal iTip As Byte, ByVal userState As Object)
            If (Me.onBeginSerijski_Snimi_DT_ZagIDDelegate Is Nothing) Then
                Me.onBeginSerijski_Snimi_DT_ZagIDDelegate = AddressOf Me.OnBeginSerijski_Snimi_DT_ZagID
            End If
            If (Me.onEndSerijski_Snimi_DT_ZagIDDelegate Is Nothing) Then
                Me.onEndSerijski_Snimi_DT_ZagIDDelegate = AddressOf Me.OnEndSerijski_Snimi_DT_ZagID
            End If
            If (Me.onSerijski_Snimi_DT_ZagIDCompletedDelegate Is Nothing) Then
                Me.onSerijski_Snimi_DT_ZagIDCompletedDelegate = AddressOf Me.OnSerijski_Snimi_DT_ZagIDCompleted
            End If
            ' The array stores a reference to the caller's DataSet alongside the boxed values.
            MyBase.InvokeAsync(Me.onBeginSerijski_Snimi_DT_ZagIDDelegate, New Object() {Firma, Zags, DS, iTip}, Me.onEndSerijski_Snimi_DT_ZagIDDelegate, Me.onSerijski_Snimi_DT_ZagIDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous form: FirmaID, a DataSet, the Integers PolazniZag and DolazniZag, and the
        ''' Byte iTip go in, and a String comes back.
        ''' </summary>
        Public Function Serijski_Snimi_SamoPrijenosnice_DT(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal PolazniZag As Integer, ByVal DolazniZag As Integer, ByVal iTip As Byte) As String Implements LineWin.CloudRM.ICloudRM.Serijski_Snimi_SamoPrijenosnice_DT
            Return MyBase.Channel.Serijski_Snimi_SamoPrijenosnice_DT(FirmaID, DS, PolazniZag, DolazniZag, iTip)
        End Function
        
        ''' <summary>
        ''' Begin half. It returns the IAsyncResult for EndSerijski_Snimi_SamoPrijenosnice_DT.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSerijski_Snimi_SamoPrijenosnice_DT(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal PolazniZag As Integer, ByVal DolazniZag As Integer, ByVal iTip As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginSerijski_Snimi_SamoPrijenosnice_DT
            Return MyBase.Channel.BeginSerijski_Snimi_SamoPrijenosnice_DT(FirmaID, DS, PolazniZag, DolazniZag, iTip, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half; it returns the String from the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSerijski_Snimi_SamoPrijenosnice_DT(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndSerijski_Snimi_SamoPrijenosnice_DT
            Return MyBase.Channel.EndSerijski_Snimi_SamoPrijenosnice_DT(result)
        End Function
        
        ''' <summary>
        ''' Five slots: FirmaID 0, DS 1, PolazniZag 2, DolazniZag 3, iTip 4. The two Integers pass
        ''' the cast in either order.
        ''' </summary>
        Private Function OnBeginSerijski_Snimi_SamoPrijenosnice_DT(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' A reference conversion, so the caller's own DataSet object is what the Begin call
            ' receives.
            Dim DS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Dim PolazniZag As Integer = CType(inValues(2),Integer)
            Dim DolazniZag As Integer = CType(inValues(3),Integer)
            Dim iTip As Byte = CType(inValues(4),Byte)
            Return Me.BeginSerijski_Snimi_SamoPrijenosnice_DT(FirmaID, DS, PolazniZag, DolazniZag, iTip, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Results holds only the String, at index 0.
        ''' </summary>
        Private Function OnEndSerijski_Snimi_SamoPrijenosnice_DT(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndSerijski_Snimi_SamoPrijenosnice_DT(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Serijski_Snimi_SamoPrijenosnice_DTCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnSerijski_Snimi_SamoPrijenosnice_DTCompleted(ByVal state As Object)
            If (Not (Me.Serijski_Snimi_SamoPrijenosnice_DTCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Serijski_Snimi_SamoPrijenosnice_DTCompleted(Me, New Serijski_Snimi_SamoPrijenosnice_DTCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub Serijski_Snimi_SamoPrijenosnice_DTAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal PolazniZag As Integer, ByVal DolazniZag As Integer, ByVal iTip As Byte)
            Me.Serijski_Snimi_SamoPrijenosnice_DTAsync(FirmaID, DS, PolazniZag, DolazniZag, iTip, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the adapter delegates on first use and queues the five-value call.
        ''' </summary>
        Public Overloads Sub Serijski_Snimi_SamoPrijenosnice_DTAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal PolazniZag As Integer, ByVal DolazniZag As Integer, ByVal iTip As Byte, ByVal userState As Object)
            If (Me.onBeginSerijski_Snimi_SamoPrijenosnice_DTDelegate Is Nothing) Then
                Me.onBeginSerijski_Snimi_SamoPrijenosnice_DTDelegate = AddressOf Me.OnBeginSerijski_Snimi_SamoPrijenosnice_DT
            End If
            If (Me.onEndSerijski_Snimi_SamoPrijenosnice_DTDelegate Is Nothing) Then
                Me.onEndSerijski_Snimi_SamoPrijenosnice_DTDelegate = AddressOf Me.OnEndSerijski_Snimi_SamoPrijenosnice_DT
            End If
            If (Me.onSerijski_Snimi_SamoPrijenosnice_DTCompletedDelegate Is Nothing) Then
                Me.onSerijski_Snimi_SamoPrijenosnice_DTCompletedDelegate = AddressOf Me.OnSerijski_Snimi_SamoPrijenosnice_DTCompleted
            End If
            ' The values are placed in the array in the order
            ' OnBeginSerijski_Snimi_SamoPrijenosnice_DT reads them.
            MyBase.InvokeAsync(Me.onBeginSerijski_Snimi_SamoPrijenosnice_DTDelegate, New Object() {FirmaID, DS, PolazniZag, DolazniZag, iTip}, Me.onEndSerijski_Snimi_SamoPrijenosnice_DTDelegate, Me.onSerijski_Snimi_SamoPrijenosnice_DTCompletedDelegate, userState)
        End Sub
        
    End Class
End Namespace
