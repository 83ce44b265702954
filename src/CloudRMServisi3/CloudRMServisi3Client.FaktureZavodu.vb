' Client-side calls to a WCF service contract for invoice creation, work-order sub-order checks
' and creation, a limits grid, article availability for point of sale and inventory CSV import.
' Operations are exposed as a synchronous call forwarded to the inherited channel, a Begin/End
' pair following the IAsyncResult pattern, and an event-based Async method. The event path runs
' through ClientBase.InvokeAsync: the Async method packs its arguments into an object array, an
' OnBegin helper unpacks them by position and calls Begin, an OnEnd helper calls End and wraps the
' result in a one-element array, and an OnCompleted helper raises the matching Completed event
' from those results. Delegates to these helpers live in instance fields and are created on the
' first Async call, then reused. The invoice-with-file operation goes through request and response
' message types instead of plain parameters.
Imports System.ServiceModel


Namespace CloudRMServisi3
    
    Partial Public Class CloudRMServisi3Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3)
        Implements LineWin.CloudRMServisi3.ICloudRMServisi3
        
        Private Function OnBeginFakture_KreiranjeFaktureZavodu(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim OdDatuma As Date = CType(inValues(2),Date)
            Dim DoDatuma As Date = CType(inValues(3),Date)
            Dim SkladID As Integer = CType(inValues(4),Integer)
            Return Me.BeginFakture_KreiranjeFaktureZavodu(FirmaID, ZagID, OdDatuma, DoDatuma, SkladID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Runs when the channel's Begin call completes. The String from End becomes element 0 of
        ''' the array that InvokeAsync carries into the completion state as Results, which is where
        ''' the Completed event args read the value. If End throws, the exception goes to the
        ''' completion state as Error.
        ''' </summary>
        Private Function OnEndFakture_KreiranjeFaktureZavodu(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndFakture_KreiranjeFaktureZavodu(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' ClientBase passes its InvokeAsyncCompletedEventArgs as state and raises this on the
        ''' synchronization context captured when InvokeAsync was called, so a UI caller receives
        ''' the event on its own thread. The Nothing check on the event's backing field skips the
        ''' cast and the new event args when no handler is attached.
        ''' </summary>
        Private Sub OnFakture_KreiranjeFaktureZavoduCompleted(ByVal state As Object)
            If (Not (Me.Fakture_KreiranjeFaktureZavoduCompletedEvent) Is Nothing) Then
                ' Results, Error, Cancelled and UserState are copied one to one into the
                ' operation-specific args type, so subscribers see an Error instead of an
                ' exception thrown at them.
                Dim e As System.ServiceModel.ClientBase(Of CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fakture_KreiranjeFaktureZavoduCompleted(Me, New Fakture_KreiranjeFaktureZavoduCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Fakture_KreiranjeFaktureZavoduAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal SkladID As Integer)
            ' Passing Nothing as userState means handlers get Nothing back as UserState and cannot
            ' use it to tell two overlapping calls apart.
            Me.Fakture_KreiranjeFaktureZavoduAsync(FirmaID, ZagID, OdDatuma, DoDatuma, SkladID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Fakture_KreiranjeFaktureZavoduAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal SkladID As Integer, ByVal userState As Object)
            ' All three delegates are created lazily and kept for the life of the client, so
            ' repeated calls allocate none. Two threads racing here could only assign equivalent
            ' delegates, because each points at the same method on this instance.
            If (Me.onBeginFakture_KreiranjeFaktureZavoduDelegate Is Nothing) Then
                Me.onBeginFakture_KreiranjeFaktureZavoduDelegate = AddressOf Me.OnBeginFakture_KreiranjeFaktureZavodu
            End If
            If (Me.onEndFakture_KreiranjeFaktureZavoduDelegate Is Nothing) Then
                Me.onEndFakture_KreiranjeFaktureZavoduDelegate = AddressOf Me.OnEndFakture_KreiranjeFaktureZavodu
            End If
            If (Me.onFakture_KreiranjeFaktureZavoduCompletedDelegate Is Nothing) Then
                Me.onFakture_KreiranjeFaktureZavoduCompletedDelegate = AddressOf Me.OnFakture_KreiranjeFaktureZavoduCompleted
            End If
            ' Argument order is begin delegate, packed inputs, end delegate, completion delegate,
            ' then userState. The five inputs are boxed in the same order that
            ' OnBeginFakture_KreiranjeFaktureZavodu reads them back.
            Me.InvokeAsync(Me.onBeginFakture_KreiranjeFaktureZavoduDelegate, New Object() {FirmaID, ZagID, OdDatuma, DoDatuma, SkladID}, Me.onEndFakture_KreiranjeFaktureZavoduDelegate, Me.onFakture_KreiranjeFaktureZavoduCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface member that takes and returns the whole message objects. It forwards unchanged
        ''' to the channel. The Advanced browsable state hides it from editor completion, which
        ''' leaves the plain-parameter overload below as the visible entry point.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Fakture_KreiranjeFaktureZavoduSaFajlom(ByVal request As CloudRMServisi3.Fakture_KreiranjeFaktureZavoduSaFajlomRequest) As CloudRMServisi3.Fakture_KreiranjeFaktureZavoduSaFajlomResponse Implements CloudRMServisi3.ICloudRMServisi3.Fakture_KreiranjeFaktureZavoduSaFajlom
            Return MyBase.Channel.Fakture_KreiranjeFaktureZavoduSaFajlom(request)
        End Function
        
        '''<remarks/>
        Public Function Fakture_KreiranjeFaktureZavoduSaFajlom(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal SkladID As Integer) As Byte()
            ' The five plain arguments are copied onto a new request object, so this overload and
            ' the message overload send the same message for the same values.
            Dim inValue As CloudRMServisi3.Fakture_KreiranjeFaktureZavoduSaFajlomRequest = New CloudRMServisi3.Fakture_KreiranjeFaktureZavoduSaFajlomRequest()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            inValue.OdDatuma = OdDatuma
            inValue.DoDatuma = DoDatuma
            inValue.SkladID = SkladID
            Dim retVal As CloudRMServisi3.Fakture_KreiranjeFaktureZavoduSaFajlomResponse = CType(Me,CloudRMServisi3.ICloudRMServisi3).Fakture_KreiranjeFaktureZavoduSaFajlom(inValue)
            ' Only the result byte array is returned. Any other member of the response object is
            ' dropped at this point.
            Return retVal.Fakture_KreiranjeFaktureZavoduSaFajlomResult
        End Function
        
        ''' <summary>
        ''' Message-typed Begin that implements the interface. It forwards request, callback and
        ''' asyncState to the channel unchanged. The IAsyncResult it returns must later be passed to
        ''' the matching End.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakture_KreiranjeFaktureZavoduSaFajlom(ByVal request As CloudRMServisi3.Fakture_KreiranjeFaktureZavoduSaFajlomRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements CloudRMServisi3.ICloudRMServisi3.BeginFakture_KreiranjeFaktureZavoduSaFajlom
            Return MyBase.Channel.BeginFakture_KreiranjeFaktureZavoduSaFajlom(request, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakture_KreiranjeFaktureZavoduSaFajlom(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal SkladID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request object is built the same way as in the synchronous overload, so both
            ' paths produce equal messages.
            Dim inValue As CloudRMServisi3.Fakture_KreiranjeFaktureZavoduSaFajlomRequest = New CloudRMServisi3.Fakture_KreiranjeFaktureZavoduSaFajlomRequest()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            inValue.OdDatuma = OdDatuma
            inValue.DoDatuma = DoDatuma
            inValue.SkladID = SkladID
            Return CType(Me,CloudRMServisi3.ICloudRMServisi3).BeginFakture_KreiranjeFaktureZavoduSaFajlom(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This member carries a prefixed name because the public
        ''' EndFakture_KreiranjeFaktureZavoduSaFajlom below takes the same single IAsyncResult
        ''' parameter. VB cannot overload on return type alone, so the interface End is implemented
        ''' under a different name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CloudRMServisi3_ICloudRMServisi3_EndFakture_KreiranjeFaktureZavoduSaFajlom(ByVal result As System.IAsyncResult) As CloudRMServisi3.Fakture_KreiranjeFaktureZavoduSaFajlomResponse Implements CloudRMServisi3.ICloudRMServisi3.EndFakture_KreiranjeFaktureZavoduSaFajlom
            ' The channel's End blocks until the call finishes and rethrows any fault or
            ' communication error from the call.
            Return MyBase.Channel.EndFakture_KreiranjeFaktureZavoduSaFajlom(result)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFakture_KreiranjeFaktureZavoduSaFajlom(ByVal result As System.IAsyncResult) As Byte()
            Dim retVal As CloudRMServisi3.Fakture_KreiranjeFaktureZavoduSaFajlomResponse = CType(Me,CloudRMServisi3.ICloudRMServisi3).EndFakture_KreiranjeFaktureZavoduSaFajlom(result)
            Return retVal.Fakture_KreiranjeFaktureZavoduSaFajlomResult
        End Function
        
        Private Function OnBeginFakture_KreiranjeFaktureZavoduSaFajlom(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim OdDatuma As Date = CType(inValues(2),Date)
            Dim DoDatuma As Date = CType(inValues(3),Date)
            Dim SkladID As Integer = CType(inValues(4),Integer)
            Return Me.BeginFakture_KreiranjeFaktureZavoduSaFajlom(FirmaID, ZagID, OdDatuma, DoDatuma, SkladID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The byte array becomes the single element of the results array, not its contents.
        ''' Subscribers therefore get one Byte() object at position 0, even when that array is
        ''' empty.
        ''' </summary>
        Private Function OnEndFakture_KreiranjeFaktureZavoduSaFajlom(ByVal result As System.IAsyncResult) As Object()
            Dim retVal() As Byte = Me.EndFakture_KreiranjeFaktureZavoduSaFajlom(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raised through ClientBase on the captured synchronization context, as with the other
        ''' Completed handlers. Nothing is allocated when no subscriber is attached.
        ''' </summary>
        Private Sub OnFakture_KreiranjeFaktureZavoduSaFajlomCompleted(ByVal state As Object)
            If (Not (Me.Fakture_KreiranjeFaktureZavoduSaFajlomCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fakture_KreiranjeFaktureZavoduSaFajlomCompleted(Me, New Fakture_KreiranjeFaktureZavoduSaFajlomCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Fakture_KreiranjeFaktureZavoduSaFajlomAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal SkladID As Integer)
            ' Forwards with a userState of Nothing, the same as the other short Async overloads.
            Me.Fakture_KreiranjeFaktureZavoduSaFajlomAsync(FirmaID, ZagID, OdDatuma, DoDatuma, SkladID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Fakture_KreiranjeFaktureZavoduSaFajlomAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal SkladID As Integer, ByVal userState As Object)
            ' Lazy one-time setup of the three helper delegates for this operation, cached per
            ' client instance.
            If (Me.onBeginFakture_KreiranjeFaktureZavoduSaFajlomDelegate Is Nothing) Then
                Me.onBeginFakture_KreiranjeFaktureZavoduSaFajlomDelegate = AddressOf Me.OnBeginFakture_KreiranjeFaktureZavoduSaFajlom
            End If
            If (Me.onEndFakture_KreiranjeFaktureZavoduSaFajlomDelegate Is Nothing) Then
                Me.onEndFakture_KreiranjeFaktureZavoduSaFajlomDelegate = AddressOf Me.OnEndFakture_KreiranjeFaktureZavoduSaFajlom
            End If
            If (Me.onFakture_KreiranjeFaktureZavoduSaFajlomCompletedDelegate Is Nothing) Then
                Me.onFakture_KreiranjeFaktureZavoduSaFajlomCompletedDelegate = AddressOf Me.OnFakture_KreiranjeFaktureZavoduSaFajlomCompleted
            End If
            ' The object array order (FirmaID, ZagID, OdDatuma, DoDatuma, SkladID) is the contract
            ' that OnBeginFakture_KreiranjeFaktureZavoduSaFajlom depends on.
            Me.InvokeAsync(Me.onBeginFakture_KreiranjeFaktureZavoduSaFajlomDelegate, New Object() {FirmaID, ZagID, OdDatuma, DoDatuma, SkladID}, Me.onEndFakture_KreiranjeFaktureZavoduSaFajlomDelegate, Me.onFakture_KreiranjeFaktureZavoduSaFajlomCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function RadniNalozi_PostojeLiPodNalozi(ByVal FirmaID As String, ByVal ZagID As Integer) As String Implements CloudRMServisi3.ICloudRMServisi3.RadniNalozi_PostojeLiPodNalozi
            ' Synchronous call that blocks the calling thread until the service replies. The reply
            ' is returned as a String, and faults surface here as exceptions.
            Return MyBase.Channel.RadniNalozi_PostojeLiPodNalozi(FirmaID, ZagID)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRadniNalozi_PostojeLiPodNalozi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements CloudRMServisi3.ICloudRMServisi3.BeginRadniNalozi_PostojeLiPodNalozi
            ' Forwards the two inputs with callback and asyncState. The callback fires when the
            ' channel finishes, and the result is collected by passing this IAsyncResult to the
            ' End method below.
            Return MyBase.Channel.BeginRadniNalozi_PostojeLiPodNalozi(FirmaID, ZagID, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRadniNalozi_PostojeLiPodNalozi(ByVal result As System.IAsyncResult) As String Implements CloudRMServisi3.ICloudRMServisi3.EndRadniNalozi_PostojeLiPodNalozi
            ' Returns the service's String reply, or throws the fault or communication error
            ' recorded for the call.
            Return MyBase.Channel.EndRadniNalozi_PostojeLiPodNalozi(result)
        End Function
        
        Private Function OnBeginRadniNalozi_PostojeLiPodNalozi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginRadniNalozi_PostojeLiPodNalozi(FirmaID, ZagID, callback, asyncState)
        End Function
        
        Private Function OnEndRadniNalozi_PostojeLiPodNalozi(ByVal result As System.IAsyncResult) As Object()
            ' The String reply is wrapped as element 0 of the results array for the Completed
            ' event args.
            Dim retVal As String = Me.EndRadniNalozi_PostojeLiPodNalozi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Turns the ClientBase completion state into this operation's event args, and does so only
        ''' when at least one handler is attached.
        ''' </summary>
        Private Sub OnRadniNalozi_PostojeLiPodNaloziCompleted(ByVal state As Object)
            If (Not (Me.RadniNalozi_PostojeLiPodNaloziCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent RadniNalozi_PostojeLiPodNaloziCompleted(Me, New RadniNalozi_PostojeLiPodNaloziCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RadniNalozi_PostojeLiPodNaloziAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            ' Uses Nothing as userState, which handlers receive back unchanged.
            Me.RadniNalozi_PostojeLiPodNaloziAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RadniNalozi_PostojeLiPodNaloziAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            ' The delegates are built once and reused across calls on this client instance.
            If (Me.onBeginRadniNalozi_PostojeLiPodNaloziDelegate Is Nothing) Then
                Me.onBeginRadniNalozi_PostojeLiPodNaloziDelegate = AddressOf Me.OnBeginRadniNalozi_PostojeLiPodNalozi
            End If
            If (Me.onEndRadniNalozi_PostojeLiPodNaloziDelegate Is Nothing) Then
                Me.onEndRadniNalozi_PostojeLiPodNaloziDelegate = AddressOf Me.OnEndRadniNalozi_PostojeLiPodNalozi
            End If
            If (Me.onRadniNalozi_PostojeLiPodNaloziCompletedDelegate Is Nothing) Then
                Me.onRadniNalozi_PostojeLiPodNaloziCompletedDelegate = AddressOf Me.OnRadniNalozi_PostojeLiPodNaloziCompleted
            End If
            ' FirmaID and ZagID are boxed in the order that OnBeginRadniNalozi_PostojeLiPodNalozi
            ' reads them.
            Me.InvokeAsync(Me.onBeginRadniNalozi_PostojeLiPodNaloziDelegate, New Object() {FirmaID, ZagID}, Me.onEndRadniNalozi_PostojeLiPodNaloziDelegate, Me.onRadniNalozi_PostojeLiPodNaloziCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function RadniNalozi_KreiranjePodNaloga(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal zagID As Integer, ByVal ZaPartnera As String, ByVal PrateciDok As String, ByVal PoUgovoru As Integer, ByVal vezni As String, ByVal DatumZavrsetkaOsnovnog As Date) As String Implements CloudRMServisi3.ICloudRMServisi3.RadniNalozi_KreiranjePodNaloga
            ' All eight inputs pass positionally, in the same order as the interface declaration.
            ' Reordering arguments of the same type here would compile and send wrong values.
            Return MyBase.Channel.RadniNalozi_KreiranjePodNaloga(FirmaID, Skladiste, zagID, ZaPartnera, PrateciDok, PoUgovoru, vezni, DatumZavrsetkaOsnovnog)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRadniNalozi_KreiranjePodNaloga(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal zagID As Integer, ByVal ZaPartnera As String, ByVal PrateciDok As String, ByVal PoUgovoru As Integer, ByVal vezni As String, ByVal DatumZavrsetkaOsnovnog As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements CloudRMServisi3.ICloudRMServisi3.BeginRadniNalozi_KreiranjePodNaloga
            ' Same eight inputs, followed by callback and asyncState for the IAsyncResult pattern.
            Return MyBase.Channel.BeginRadniNalozi_KreiranjePodNaloga(FirmaID, Skladiste, zagID, ZaPartnera, PrateciDok, PoUgovoru, vezni, DatumZavrsetkaOsnovnog, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRadniNalozi_KreiranjePodNaloga(ByVal result As System.IAsyncResult) As String Implements CloudRMServisi3.ICloudRMServisi3.EndRadniNalozi_KreiranjePodNaloga
            ' Blocks until completion when called before the operation has finished, then returns
            ' the String reply.
            Return MyBase.Channel.EndRadniNalozi_KreiranjePodNaloga(result)
        End Function
        
        Private Function OnBeginRadniNalozi_KreiranjePodNaloga(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Skladiste As Integer = CType(inValues(1),Integer)
            Dim zagID As Integer = CType(inValues(2),Integer)
            Dim ZaPartnera As String = CType(inValues(3),String)
            Dim PrateciDok As String = CType(inValues(4),String)
            Dim PoUgovoru As Integer = CType(inValues(5),Integer)
            Dim vezni As String = CType(inValues(6),String)
            ' Slot 7 is the only Date, so an off-by-one error that moves it would surface here as
            ' a cast failure.
            Dim DatumZavrsetkaOsnovnog As Date = CType(inValues(7),Date)
            Return Me.BeginRadniNalozi_KreiranjePodNaloga(FirmaID, Skladiste, zagID, ZaPartnera, PrateciDok, PoUgovoru, vezni, DatumZavrsetkaOsnovnog, callback, asyncState)
        End Function
        
        Private Function OnEndRadniNalozi_KreiranjePodNaloga(ByVal result As System.IAsyncResult) As Object()
            ' The String reply becomes Results element 0 for the Completed event.
            Dim retVal As String = Me.EndRadniNalozi_KreiranjePodNaloga(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises RadniNalozi_KreiranjePodNalogaCompleted with the results, error, cancellation
        ''' flag and user state taken from the ClientBase completion state.
        ''' </summary>
        Private Sub OnRadniNalozi_KreiranjePodNalogaCompleted(ByVal state As Object)
            If (Not (Me.RadniNalozi_KreiranjePodNalogaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent RadniNalozi_KreiranjePodNalogaCompleted(Me, New RadniNalozi_KreiranjePodNalogaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RadniNalozi_KreiranjePodNalogaAsync(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal zagID As Integer, ByVal ZaPartnera As String, ByVal PrateciDok As String, ByVal PoUgovoru As Integer, ByVal vezni As String, ByVal DatumZavrsetkaOsnovnog As Date)
            ' Convenience overload that supplies Nothing as userState.
            Me.RadniNalozi_KreiranjePodNalogaAsync(FirmaID, Skladiste, zagID, ZaPartnera, PrateciDok, PoUgovoru, vezni, DatumZavrsetkaOsnovnog, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RadniNalozi_KreiranjePodNalogaAsync(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal zagID As Integer, ByVal ZaPartnera As String, ByVal PrateciDok As String, ByVal PoUgovoru As Integer, ByVal vezni As String, ByVal DatumZavrsetkaOsnovnog As Date, ByVal userState As Object)
            ' Lazy creation of the begin, end and completion delegates, kept for later calls on
            ' this client.
            If (Me.onBeginRadniNalozi_KreiranjePodNalogaDelegate Is Nothing) Then
                Me.onBeginRadniNalozi_KreiranjePodNalogaDelegate = AddressOf Me.OnBeginRadniNalozi_KreiranjePodNaloga
            End If
            If (Me.onEndRadniNalozi_KreiranjePodNalogaDelegate Is Nothing) Then
                Me.onEndRadniNalozi_KreiranjePodNalogaDelegate = AddressOf Me.OnEndRadniNalozi_KreiranjePodNaloga
            End If
            If (Me.onRadniNalozi_KreiranjePodNalogaCompletedDelegate Is Nothing) Then
                Me.onRadniNalozi_KreiranjePodNalogaCompletedDelegate = AddressOf Me.OnRadniNalozi_KreiranjePodNalogaCompleted
            End If
            ' The packing order here must match the unpacking in
            ' OnBeginRadniNalozi_KreiranjePodNaloga, slot for slot.
            Me.InvokeAsync(Me.onBeginRadniNalozi_KreiranjePodNalogaDelegate, New Object() {FirmaID, Skladiste, zagID, ZaPartnera, PrateciDok, PoUgovoru, vezni, DatumZavrsetkaOsnovnog}, Me.onEndRadniNalozi_KreiranjePodNalogaDelegate, Me.onRadniNalozi_KreiranjePodNalogaCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function Limiti_PopulateGrid(ByVal FirmaID As String, ByVal Jezik As String) As System.Data.DataSet Implements CloudRMServisi3.ICloudRMServisi3.Limiti_PopulateGrid
            ' Returns the DataSet that the service reply is deserialized into. It is a new object
            ' on the client side, so changes to it do not reach the service unless it is sent
            ' back.
            Return MyBase.Channel.Limiti_PopulateGrid(FirmaID, Jezik)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLimiti_PopulateGrid(ByVal FirmaID As String, ByVal Jezik As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements CloudRMServisi3.ICloudRMServisi3.BeginLimiti_PopulateGrid
            ' Forwards FirmaID and Jezik with callback and asyncState to the channel.
            Return MyBase.Channel.BeginLimiti_PopulateGrid(FirmaID, Jezik, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLimiti_PopulateGrid(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements CloudRMServisi3.ICloudRMServisi3.EndLimiti_PopulateGrid
            ' Returns the deserialized DataSet, or rethrows the error recorded for the call.
            Return MyBase.Channel.EndLimiti_PopulateGrid(result)
        End Function
        
        ''' <summary>
        ''' Both slots are Strings, so swapping FirmaID and Jezik at either end would pass the casts
        ''' and send the values reversed.
        ''' </summary>
        Private Function OnBeginLimiti_PopulateGrid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Jezik As String = CType(inValues(1),String)
            Return Me.BeginLimiti_PopulateGrid(FirmaID, Jezik, callback, asyncState)
        End Function
        
        Private Function OnEndLimiti_PopulateGrid(ByVal result As System.IAsyncResult) As Object()
            ' The DataSet is wrapped as the single element of the results array.
            Dim retVal As System.Data.DataSet = Me.EndLimiti_PopulateGrid(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Builds Limiti_PopulateGridCompletedEventArgs only when a handler is subscribed.
        ''' </summary>
        Private Sub OnLimiti_PopulateGridCompleted(ByVal state As Object)
            If (Not (Me.Limiti_PopulateGridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Limiti_PopulateGridCompleted(Me, New Limiti_PopulateGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Limiti_PopulateGridAsync(ByVal FirmaID As String, ByVal Jezik As String)
            ' Forwards with userState Nothing.
            Me.Limiti_PopulateGridAsync(FirmaID, Jezik, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Limiti_PopulateGridAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal userState As Object)
            ' One-time creation of the helper delegates for the limits grid call.
            If (Me.onBeginLimiti_PopulateGridDelegate Is Nothing) Then
                Me.onBeginLimiti_PopulateGridDelegate = AddressOf Me.OnBeginLimiti_PopulateGrid
            End If
            If (Me.onEndLimiti_PopulateGridDelegate Is Nothing) Then
                Me.onEndLimiti_PopulateGridDelegate = AddressOf Me.OnEndLimiti_PopulateGrid
            End If
            If (Me.onLimiti_PopulateGridCompletedDelegate Is Nothing) Then
                Me.onLimiti_PopulateGridCompletedDelegate = AddressOf Me.OnLimiti_PopulateGridCompleted
            End If
            ' Packs FirmaID and Jezik in the order that OnBeginLimiti_PopulateGrid expects.
            Me.InvokeAsync(Me.onBeginLimiti_PopulateGridDelegate, New Object() {FirmaID, Jezik}, Me.onEndLimiti_PopulateGridDelegate, Me.onLimiti_PopulateGridCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function RaspolozivostArtiklaZaPOS(ByVal FirmaID As String, ByVal Artikal As String, ByVal ZaProdavnicu As Short) As Decimal Implements CloudRMServisi3.ICloudRMServisi3.RaspolozivostArtiklaZaPOS
            ' The store argument is a Short, and the availability comes back as a Decimal.
            Return MyBase.Channel.RaspolozivostArtiklaZaPOS(FirmaID, Artikal, ZaProdavnicu)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRaspolozivostArtiklaZaPOS(ByVal FirmaID As String, ByVal Artikal As String, ByVal ZaProdavnicu As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements CloudRMServisi3.ICloudRMServisi3.BeginRaspolozivostArtiklaZaPOS
            ' Begin half of the availability call. The IAsyncResult must be passed to
            ' EndRaspolozivostArtiklaZaPOS to get the Decimal.
            Return MyBase.Channel.BeginRaspolozivostArtiklaZaPOS(FirmaID, Artikal, ZaProdavnicu, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRaspolozivostArtiklaZaPOS(ByVal result As System.IAsyncResult) As Decimal Implements CloudRMServisi3.ICloudRMServisi3.EndRaspolozivostArtiklaZaPOS
            ' Returns the Decimal reply. A Decimal cannot be Nothing, so a failure shows up only
            ' as an exception.
            Return MyBase.Channel.EndRaspolozivostArtiklaZaPOS(result)
        End Function
        
        Private Function OnBeginRaspolozivostArtiklaZaPOS(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Artikal As String = CType(inValues(1),String)
            Dim ZaProdavnicu As Short = CType(inValues(2),Short)
            Return Me.BeginRaspolozivostArtiklaZaPOS(FirmaID, Artikal, ZaProdavnicu, callback, asyncState)
        End Function
        
        Private Function OnEndRaspolozivostArtiklaZaPOS(ByVal result As System.IAsyncResult) As Object()
            ' The Decimal is boxed into the results array, so readers of Results(0) must unbox it
            ' as Decimal.
            Dim retVal As Decimal = Me.EndRaspolozivostArtiklaZaPOS(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises RaspolozivostArtiklaZaPOSCompleted on the captured context when a handler exists,
        ''' and does nothing otherwise.
        ''' </summary>
        Private Sub OnRaspolozivostArtiklaZaPOSCompleted(ByVal state As Object)
            If (Not (Me.RaspolozivostArtiklaZaPOSCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent RaspolozivostArtiklaZaPOSCompleted(Me, New RaspolozivostArtiklaZaPOSCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RaspolozivostArtiklaZaPOSAsync(ByVal FirmaID As String, ByVal Artikal As String, ByVal ZaProdavnicu As Short)
            ' Supplies Nothing as userState.
            Me.RaspolozivostArtiklaZaPOSAsync(FirmaID, Artikal, ZaProdavnicu, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RaspolozivostArtiklaZaPOSAsync(ByVal FirmaID As String, ByVal Artikal As String, ByVal ZaProdavnicu As Short, ByVal userState As Object)
            ' Delegates are created on first use and then reused by every later availability call
            ' on this client.
            If (Me.onBeginRaspolozivostArtiklaZaPOSDelegate Is Nothing) Then
                Me.onBeginRaspolozivostArtiklaZaPOSDelegate = AddressOf Me.OnBeginRaspolozivostArtiklaZaPOS
            End If
            If (Me.onEndRaspolozivostArtiklaZaPOSDelegate Is Nothing) Then
                Me.onEndRaspolozivostArtiklaZaPOSDelegate = AddressOf Me.OnEndRaspolozivostArtiklaZaPOS
            End If
            If (Me.onRaspolozivostArtiklaZaPOSCompletedDelegate Is Nothing) Then
                Me.onRaspolozivostArtiklaZaPOSCompletedDelegate = AddressOf Me.OnRaspolozivostArtiklaZaPOSCompleted
            End If
            ' Packs FirmaID, Artikal and ZaProdavnicu in the order that
            ' OnBeginRaspolozivostArtiklaZaPOS unpacks them.
            Me.InvokeAsync(Me.onBeginRaspolozivostArtiklaZaPOSDelegate, New Object() {FirmaID, Artikal, ZaProdavnicu}, Me.onEndRaspolozivostArtiklaZaPOSDelegate, Me.onRaspolozivostArtiklaZaPOSCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function Inventure_ImportCSV(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet) As String Implements CloudRMServisi3.ICloudRMServisi3.Inventure_ImportCSV
            ' Sends the DataSet to the service together with FirmaID and ZagID, and returns the
            ' service's String reply.
            Return MyBase.Channel.Inventure_ImportCSV(FirmaID, ZagID, DS)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginInventure_ImportCSV(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements CloudRMServisi3.ICloudRMServisi3.BeginInventure_ImportCSV
            ' Begin half of the import. The DataSet is part of the request, so it goes into the
            ' message when the call is sent.
            Return MyBase.Channel.BeginInventure_ImportCSV(FirmaID, ZagID, DS, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndInventure_ImportCSV(ByVal result As System.IAsyncResult) As String Implements CloudRMServisi3.ICloudRMServisi3.EndInventure_ImportCSV
            ' Returns the String reply of the import, or rethrows the error recorded for the call.
            Return MyBase.Channel.EndInventure_ImportCSV(result)
        End Function
        
        ''' <summary>
        ''' Reads three slots by position, FirmaID, ZagID and DS, following the same packing
        ''' contract as the other OnBegin helpers. A DataSet in slot 2 is required for the cast to
        ''' succeed, and Nothing casts to Nothing.
        ''' </summary>
        Private Function OnBeginInventure_ImportCSV(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim DS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Return Me.BeginInventure_ImportCSV(FirmaID, ZagID, DS, callback, asyncState)
        End Function
        
        Private Function OnEndInventure_ImportCSV(ByVal result As System.IAsyncResult) As Object()
            ' Wraps the String reply as element 0 of a results array, in the same form the other
            ' OnEnd helpers produce.
            Dim retVal As String = Me.EndInventure_ImportCSV(result)
            Return New Object() {retVal}
        End Function
        
    End Class
    
End Namespace
