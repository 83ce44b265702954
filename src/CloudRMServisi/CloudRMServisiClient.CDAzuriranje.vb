' Client-side calls to a remote service for price and article updates, each offered in up to three
' styles: a blocking call, a Begin/End pair in the IAsyncResult pattern, and an event-based
' ...Async method. The SkladCijene_Servis_* operations wrap FirmaID and a DataTable in a
' ServisiRequest and split the ServisiResponse into an integer odgovor plus the SMessgae text. The
' CD_* operations pass their arguments straight to the channel and return one string. On the event
' path, ...Async builds an Object array of arguments and InvokeAsync hands it to the OnBegin
' helper. The OnEnd helper then packs the results into an array, and the OnCompleted helper raises
' the matching Completed event, with the three delegates cached on the client after first use.
Option Strict On
Option Explicit On


Namespace CloudRMServisi
    
    Partial Public Class CloudRMServisiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi)
        Implements LineWin.CloudRMServisi.ICloudRMServisi
        
        ''' <summary>
        ''' Starts the MinMarza operation from plain arguments by packing FirmaID and xDT into a new
        ''' ServisiRequest. The EditorBrowsable Advanced attribute keeps this and the other
        ''' Begin/End members out of default IntelliSense listings, but they remain callable. Pass
        ''' the returned IAsyncResult to an EndSkladCijene_Servis_MinMarza overload to collect the
        ''' reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginSkladCijene_Servis_MinMarza(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Each call gets its own request object, so concurrent calls never share or overwrite
            ' each other's FirmaID or table.
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest = New LineWin.CloudRMServisi.ServisiRequest()
            inValue.FirmaID = FirmaID
            inValue.xDT = xDT
            ' Going through the interface lands on the member marked Implements for
            ' BeginSkladCijene_Servis_MinMarza. The callback and asyncState pass through
            ' unchanged, so the caller's callback fires when the channel finishes.
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginSkladCijene_Servis_MinMarza(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Implements the interface End method by forwarding to the channel and returning the whole
        ''' ServisiResponse. A fault or communication error from the call surfaces here as an
        ''' exception, not at Begin time.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndSkladCijene_Servis_MinMarza(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.EndSkladCijene_Servis_MinMarza
            Return MyBase.Channel.EndSkladCijene_Servis_MinMarza(result)
        End Function
        
        ''' <summary>
        ''' Convenience End overload that splits the response: the integer result code goes out
        ''' through odgovor and the SMessgae text is the return value. Pass it the IAsyncResult from
        ''' a BeginSkladCijene_Servis_MinMarza call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndSkladCijene_Servis_MinMarza(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            ' Routed through the interface to reach the End implementation that returns the raw
            ' ServisiResponse.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndSkladCijene_Servis_MinMarza(result)
            ' odgovor is assigned only after End returns, so if End throws, the caller's variable
            ' keeps whatever value it held before the call.
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Begin delegate for the event-based path. InvokeAsync passes back the Object array built
        ''' in SkladCijene_Servis_MinMarzaAsync, so index 0 must be FirmaID and index 1 the
        ''' DataTable. Reordering that array without changing these casts would break the
        ''' conversions.
        ''' </summary>
        Private Function OnBeginSkladCijene_Servis_MinMarza(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Option Strict On forces these explicit CType conversions out of the Object array.
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xDT As System.Data.DataTable = CType(inValues(1),System.Data.DataTable)
            Return Me.BeginSkladCijene_Servis_MinMarza(FirmaID, xDT, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate called by InvokeAsync once the channel completes; the array it returns
        ''' becomes e.Results in the completed handler. Position 0 holds odgovor and position 1 the
        ''' message, so a reply with odgovor 5 and message text m yields {5, m}.
        ''' </summary>
        Private Function OnEndSkladCijene_Servis_MinMarza(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization yields the type's default, 0 for Integer, so the
            ' ByRef argument has a defined value before End fills it in.
            Dim odgovor As Integer = Me.GetDefaultValueForInitialization(Of Integer)()
            Dim retVal As String = Me.EndSkladCijene_Servis_MinMarza(result, odgovor)
            ' The order here fixes which index of Results carries the code and which carries the
            ' text for anyone reading the completed event args.
            Return New Object() {odgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback that InvokeAsync posts with an InvokeAsyncCompletedEventArgs as
        ''' state. It raises SkladCijene_Servis_MinMarzaCompleted only when a handler is attached;
        ''' otherwise nothing further happens.
        ''' </summary>
        Private Sub OnSkladCijene_Servis_MinMarzaCompleted(ByVal state As Object)
            ' SkladCijene_Servis_MinMarzaCompletedEvent is the backing delegate Visual Basic
            ' generates for the event, and it is Nothing while no handler is subscribed.
            If (Not (Me.SkladCijene_Servis_MinMarzaCompletedEvent) Is Nothing) Then
                ' The state carries Results from OnEnd, any exception thrown by Begin or End in
                ' Error, the Cancelled flag, and the caller's userState.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                ' InvokeAsync posts this through the synchronization context captured when
                ' ...Async was called, so a call started on a UI thread raises the event back on
                ' that thread.
                RaiseEvent SkladCijene_Servis_MinMarzaCompleted(Me, New LineWin.CloudRMServisi.SkladCijene_Servis_MinMarzaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state; it passes Nothing, so handlers see e.UserState as Nothing
        ''' and cannot tell concurrent calls apart by it.
        ''' </summary>
        Public Overloads Sub SkladCijene_Servis_MinMarzaAsync(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable)
            Me.SkladCijene_Servis_MinMarzaAsync(FirmaID, xDT, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the event-based call, whose userState comes back as e.UserState in the Completed
        ''' event. Each delegate is created only when its field is Nothing, so later calls on the
        ''' same client instance reuse the stored ones.
        ''' </summary>
        Public Overloads Sub SkladCijene_Servis_MinMarzaAsync(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal userState As Object)
            If (Me.onBeginSkladCijene_Servis_MinMarzaDelegate Is Nothing) Then
                Me.onBeginSkladCijene_Servis_MinMarzaDelegate = AddressOf Me.OnBeginSkladCijene_Servis_MinMarza
            End If
            If (Me.onEndSkladCijene_Servis_MinMarzaDelegate Is Nothing) Then
                Me.onEndSkladCijene_Servis_MinMarzaDelegate = AddressOf Me.OnEndSkladCijene_Servis_MinMarza
            End If
            If (Me.onSkladCijene_Servis_MinMarzaCompletedDelegate Is Nothing) Then
                Me.onSkladCijene_Servis_MinMarzaCompletedDelegate = AddressOf Me.OnSkladCijene_Servis_MinMarzaCompleted
            End If
            ' InvokeAsync runs OnBegin with {FirmaID, xDT}, runs OnEnd when the channel completes,
            ' then posts OnCompleted. The argument order must match the index casts in OnBegin.
            MyBase.InvokeAsync(Me.onBeginSkladCijene_Servis_MinMarzaDelegate, New Object() {FirmaID, xDT}, Me.onEndSkladCijene_Servis_MinMarzaDelegate, Me.onSkladCijene_Servis_MinMarzaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request-level blocking implementation of the interface member: it forwards the
        ''' ServisiRequest to the channel and waits until the ServisiResponse arrives or the channel
        ''' throws.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SkladCijene_Servis_Atraktivni(ByVal request As LineWin.CloudRMServisi.ServisiRequest) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.SkladCijene_Servis_Atraktivni
            Return MyBase.Channel.SkladCijene_Servis_Atraktivni(request)
        End Function
        
        ''' <summary>
        ''' Blocking convenience overload that builds a ServisiRequest from FirmaID and xDT and
        ''' calls the request-based member through the interface. It then splits the reply into
        ''' odgovor and the returned SMessgae text.
        ''' </summary>
        Function SkladCijene_Servis_Atraktivni(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest = New LineWin.CloudRMServisi.ServisiRequest()
            inValue.FirmaID = FirmaID
            inValue.xDT = xDT
            ' If this call throws, the line that sets odgovor is never reached, so the caller's
            ' variable keeps its previous value.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).SkladCijene_Servis_Atraktivni(inValue)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Begin implementation for the interface, passing the request, callback and state straight
        ''' to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginSkladCijene_Servis_Atraktivni(ByVal request As LineWin.CloudRMServisi.ServisiRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginSkladCijene_Servis_Atraktivni
            Return MyBase.Channel.BeginSkladCijene_Servis_Atraktivni(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Argument-level Begin that wraps FirmaID and xDT the same way as the blocking overload,
        ''' so both paths send an identically shaped ServisiRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginSkladCijene_Servis_Atraktivni(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest = New LineWin.CloudRMServisi.ServisiRequest()
            inValue.FirmaID = FirmaID
            inValue.xDT = xDT
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginSkladCijene_Servis_Atraktivni(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the raw ServisiResponse and pairs with either Begin overload, since both start
        ''' the same channel operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndSkladCijene_Servis_Atraktivni(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.EndSkladCijene_Servis_Atraktivni
            Return MyBase.Channel.EndSkladCijene_Servis_Atraktivni(result)
        End Function
        
        ''' <summary>
        ''' Splitting End overload used by OnEndSkladCijene_Servis_Atraktivni and by callers of the
        ''' argument-level Begin; it sets odgovor from the response code and returns SMessgae.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndSkladCijene_Servis_Atraktivni(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndSkladCijene_Servis_Atraktivni(result)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Unpacks {FirmaID, xDT} from the array built in SkladCijene_Servis_AtraktivniAsync and
        ''' starts the call, so the index order here must stay in step with that array.
        ''' </summary>
        Private Function OnBeginSkladCijene_Servis_Atraktivni(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xDT As System.Data.DataTable = CType(inValues(1),System.Data.DataTable)
            Return Me.BeginSkladCijene_Servis_Atraktivni(FirmaID, xDT, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns {odgovor, message}, which the completed event args receive as Results; odgovor
        ''' starts at 0 until End assigns it.
        ''' </summary>
        Private Function OnEndSkladCijene_Servis_Atraktivni(ByVal result As System.IAsyncResult) As Object()
            Dim odgovor As Integer = Me.GetDefaultValueForInitialization(Of Integer)()
            Dim retVal As String = Me.EndSkladCijene_Servis_Atraktivni(result, odgovor)
            Return New Object() {odgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises SkladCijene_Servis_AtraktivniCompleted with the results, error, cancel flag and
        ''' user state, but only when a handler is subscribed.
        ''' </summary>
        Private Sub OnSkladCijene_Servis_AtraktivniCompleted(ByVal state As Object)
            If (Not (Me.SkladCijene_Servis_AtraktivniCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent SkladCijene_Servis_AtraktivniCompleted(Me, New LineWin.CloudRMServisi.SkladCijene_Servis_AtraktivniCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shorthand that starts the call with Nothing as user state.
        ''' </summary>
        Public Overloads Sub SkladCijene_Servis_AtraktivniAsync(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable)
            Me.SkladCijene_Servis_AtraktivniAsync(FirmaID, xDT, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the OnBegin, OnEnd and OnCompleted delegates for this operation on first use,
        ''' then hands them to InvokeAsync together with the argument array.
        ''' </summary>
        Public Overloads Sub SkladCijene_Servis_AtraktivniAsync(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal userState As Object)
            If (Me.onBeginSkladCijene_Servis_AtraktivniDelegate Is Nothing) Then
                Me.onBeginSkladCijene_Servis_AtraktivniDelegate = AddressOf Me.OnBeginSkladCijene_Servis_Atraktivni
            End If
            If (Me.onEndSkladCijene_Servis_AtraktivniDelegate Is Nothing) Then
                Me.onEndSkladCijene_Servis_AtraktivniDelegate = AddressOf Me.OnEndSkladCijene_Servis_Atraktivni
            End If
            If (Me.onSkladCijene_Servis_AtraktivniCompletedDelegate Is Nothing) Then
                Me.onSkladCijene_Servis_AtraktivniCompletedDelegate = AddressOf Me.OnSkladCijene_Servis_AtraktivniCompleted
            End If
            ' FirmaID goes in slot 0 and xDT in slot 1, matching the casts in
            ' OnBeginSkladCijene_Servis_Atraktivni.
            MyBase.InvokeAsync(Me.onBeginSkladCijene_Servis_AtraktivniDelegate, New Object() {FirmaID, xDT}, Me.onEndSkladCijene_Servis_AtraktivniDelegate, Me.onSkladCijene_Servis_AtraktivniCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request-level blocking implementation for the AktivirajDeaktiviraj operation, forwarding
        ''' the ServisiRequest unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SkladCijene_Servis_AktivirajDeaktiviraj(ByVal request As LineWin.CloudRMServisi.ServisiRequest) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.SkladCijene_Servis_AktivirajDeaktiviraj
            Return MyBase.Channel.SkladCijene_Servis_AktivirajDeaktiviraj(request)
        End Function
        
        ''' <summary>
        ''' Blocking overload with the same shape as the other SkladCijene_Servis calls: FirmaID and
        ''' xDT go into a ServisiRequest, and the response code comes back through odgovor beside
        ''' the returned SMessgae text.
        ''' </summary>
        Function SkladCijene_Servis_AktivirajDeaktiviraj(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest = New LineWin.CloudRMServisi.ServisiRequest()
            inValue.FirmaID = FirmaID
            inValue.xDT = xDT
            ' The call goes through the interface so it reaches the request-based implementation
            ' instead of this three-argument overload.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).SkladCijene_Servis_AktivirajDeaktiviraj(inValue)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Interface Begin implementation that only forwards to the channel; it adds no wrapping of
        ''' its own.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginSkladCijene_Servis_AktivirajDeaktiviraj(ByVal request As LineWin.CloudRMServisi.ServisiRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginSkladCijene_Servis_AktivirajDeaktiviraj
            Return MyBase.Channel.BeginSkladCijene_Servis_AktivirajDeaktiviraj(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Argument-level Begin that builds the ServisiRequest itself, so callers of the
        ''' IAsyncResult pattern need not construct one.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginSkladCijene_Servis_AktivirajDeaktiviraj(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest = New LineWin.CloudRMServisi.ServisiRequest()
            inValue.FirmaID = FirmaID
            inValue.xDT = xDT
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginSkladCijene_Servis_AktivirajDeaktiviraj(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface End implementation returning the raw response; any error from the call is
        ''' thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndSkladCijene_Servis_AktivirajDeaktiviraj(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.EndSkladCijene_Servis_AktivirajDeaktiviraj
            Return MyBase.Channel.EndSkladCijene_Servis_AktivirajDeaktiviraj(result)
        End Function
        
        ''' <summary>
        ''' End overload that unpacks the response into odgovor and the returned message, for use
        ''' with either Begin overload of this operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndSkladCijene_Servis_AktivirajDeaktiviraj(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndSkladCijene_Servis_AktivirajDeaktiviraj(result)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Event-path Begin delegate that reads FirmaID from slot 0 and the DataTable from slot 1
        ''' of the array supplied by SkladCijene_Servis_AktivirajDeaktivirajAsync.
        ''' </summary>
        Private Function OnBeginSkladCijene_Servis_AktivirajDeaktiviraj(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xDT As System.Data.DataTable = CType(inValues(1),System.Data.DataTable)
            Return Me.BeginSkladCijene_Servis_AktivirajDeaktiviraj(FirmaID, xDT, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Event-path End delegate: odgovor starts at the Integer default of 0, is filled by the
        ''' splitting End overload, and is returned ahead of the message text.
        ''' </summary>
        Private Function OnEndSkladCijene_Servis_AktivirajDeaktiviraj(ByVal result As System.IAsyncResult) As Object()
            Dim odgovor As Integer = Me.GetDefaultValueForInitialization(Of Integer)()
            Dim retVal As String = Me.EndSkladCijene_Servis_AktivirajDeaktiviraj(result, odgovor)
            Return New Object() {odgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Posted by InvokeAsync after completion, this raises
        ''' SkladCijene_Servis_AktivirajDeaktivirajCompleted when a handler exists, copying Results,
        ''' Error, Cancelled and UserState into the operation's own event args.
        ''' </summary>
        Private Sub OnSkladCijene_Servis_AktivirajDeaktivirajCompleted(ByVal state As Object)
            If (Not (Me.SkladCijene_Servis_AktivirajDeaktivirajCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent SkladCijene_Servis_AktivirajDeaktivirajCompleted(Me, New LineWin.CloudRMServisi.SkladCijene_Servis_AktivirajDeaktivirajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that supplies Nothing as user state.
        ''' </summary>
        Public Overloads Sub SkladCijene_Servis_AktivirajDeaktivirajAsync(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable)
            Me.SkladCijene_Servis_AktivirajDeaktivirajAsync(FirmaID, xDT, Nothing)
        End Sub
        
        ''' <summary>
        ''' Sets each of the three delegate fields only if it is still Nothing, so the delegates are
        ''' built once per client instance.
        ''' </summary>
        Public Overloads Sub SkladCijene_Servis_AktivirajDeaktivirajAsync(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal userState As Object)
            If (Me.onBeginSkladCijene_Servis_AktivirajDeaktivirajDelegate Is Nothing) Then
                Me.onBeginSkladCijene_Servis_AktivirajDeaktivirajDelegate = AddressOf Me.OnBeginSkladCijene_Servis_AktivirajDeaktiviraj
            End If
            If (Me.onEndSkladCijene_Servis_AktivirajDeaktivirajDelegate Is Nothing) Then
                Me.onEndSkladCijene_Servis_AktivirajDeaktivirajDelegate = AddressOf Me.OnEndSkladCijene_Servis_AktivirajDeaktiviraj
            End If
            If (Me.onSkladCijene_Servis_AktivirajDeaktivirajCompletedDelegate Is Nothing) Then
                Me.onSkladCijene_Servis_AktivirajDeaktivirajCompletedDelegate = AddressOf Me.OnSkladCijene_Servis_AktivirajDeaktivirajCompleted
            End If
            ' The two-element array order, FirmaID then xDT, is what
            ' OnBeginSkladCijene_Servis_AktivirajDeaktiviraj expects.
            MyBase.InvokeAsync(Me.onBeginSkladCijene_Servis_AktivirajDeaktivirajDelegate, New Object() {FirmaID, xDT}, Me.onEndSkladCijene_Servis_AktivirajDeaktivirajDelegate, Me.onSkladCijene_Servis_AktivirajDeaktivirajCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request-level blocking implementation for the Sperovanje operation, returning the
        ''' ServisiResponse straight from the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SkladCijene_Servis_Sperovanje(ByVal request As LineWin.CloudRMServisi.ServisiRequest) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.SkladCijene_Servis_Sperovanje
            Return MyBase.Channel.SkladCijene_Servis_Sperovanje(request)
        End Function
        
        ''' <summary>
        ''' Blocking overload that wraps FirmaID and xDT in a ServisiRequest. It returns SMessgae
        ''' and sets odgovor from the response code.
        ''' </summary>
        Function SkladCijene_Servis_Sperovanje(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest = New LineWin.CloudRMServisi.ServisiRequest()
            inValue.FirmaID = FirmaID
            inValue.xDT = xDT
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).SkladCijene_Servis_Sperovanje(inValue)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Interface Begin implementation, a direct pass-through to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginSkladCijene_Servis_Sperovanje(ByVal request As LineWin.CloudRMServisi.ServisiRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginSkladCijene_Servis_Sperovanje
            Return MyBase.Channel.BeginSkladCijene_Servis_Sperovanje(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Argument-level Begin that fills a new ServisiRequest and starts the call through the
        ''' interface, keeping the message shape identical to the blocking path.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginSkladCijene_Servis_Sperovanje(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest = New LineWin.CloudRMServisi.ServisiRequest()
            inValue.FirmaID = FirmaID
            inValue.xDT = xDT
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginSkladCijene_Servis_Sperovanje(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Interface End implementation returning the raw ServisiResponse for a call started by
        ''' either Begin overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndSkladCijene_Servis_Sperovanje(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.EndSkladCijene_Servis_Sperovanje
            Return MyBase.Channel.EndSkladCijene_Servis_Sperovanje(result)
        End Function
        
        ''' <summary>
        ''' Splitting End overload; as in the other operations, odgovor is written only after the
        ''' response has been received without an exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndSkladCijene_Servis_Sperovanje(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndSkladCijene_Servis_Sperovanje(result)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Begin delegate for SkladCijene_Servis_SperovanjeAsync, unpacking FirmaID from index 0
        ''' and xDT from index 1.
        ''' </summary>
        Private Function OnBeginSkladCijene_Servis_Sperovanje(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xDT As System.Data.DataTable = CType(inValues(1),System.Data.DataTable)
            Return Me.BeginSkladCijene_Servis_Sperovanje(FirmaID, xDT, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate that produces {odgovor, message}; with a reply code of 2 and text m it
        ''' returns {2, m}.
        ''' </summary>
        Private Function OnEndSkladCijene_Servis_Sperovanje(ByVal result As System.IAsyncResult) As Object()
            Dim odgovor As Integer = Me.GetDefaultValueForInitialization(Of Integer)()
            Dim retVal As String = Me.EndSkladCijene_Servis_Sperovanje(result, odgovor)
            Return New Object() {odgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises SkladCijene_Servis_SperovanjeCompleted only if a handler is attached, using the
        ''' InvokeAsyncCompletedEventArgs that InvokeAsync passes as state.
        ''' </summary>
        Private Sub OnSkladCijene_Servis_SperovanjeCompleted(ByVal state As Object)
            If (Not (Me.SkladCijene_Servis_SperovanjeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent SkladCijene_Servis_SperovanjeCompleted(Me, New LineWin.CloudRMServisi.SkladCijene_Servis_SperovanjeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the event-based call with no user state.
        ''' </summary>
        Public Overloads Sub SkladCijene_Servis_SperovanjeAsync(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable)
            Me.SkladCijene_Servis_SperovanjeAsync(FirmaID, xDT, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the three delegates on first use and reuses them afterwards, then hands the call
        ''' to InvokeAsync.
        ''' </summary>
        Public Overloads Sub SkladCijene_Servis_SperovanjeAsync(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal userState As Object)
            If (Me.onBeginSkladCijene_Servis_SperovanjeDelegate Is Nothing) Then
                Me.onBeginSkladCijene_Servis_SperovanjeDelegate = AddressOf Me.OnBeginSkladCijene_Servis_Sperovanje
            End If
            If (Me.onEndSkladCijene_Servis_SperovanjeDelegate Is Nothing) Then
                Me.onEndSkladCijene_Servis_SperovanjeDelegate = AddressOf Me.OnEndSkladCijene_Servis_Sperovanje
            End If
            If (Me.onSkladCijene_Servis_SperovanjeCompletedDelegate Is Nothing) Then
                Me.onSkladCijene_Servis_SperovanjeCompletedDelegate = AddressOf Me.OnSkladCijene_Servis_SperovanjeCompleted
            End If
            ' The argument array must keep FirmaID first and xDT second for
            ' OnBeginSkladCijene_Servis_Sperovanje's casts.
            MyBase.InvokeAsync(Me.onBeginSkladCijene_Servis_SperovanjeDelegate, New Object() {FirmaID, xDT}, Me.onEndSkladCijene_Servis_SperovanjeDelegate, Me.onSkladCijene_Servis_SperovanjeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends FirmaID, iID, Sifra and Status as separate operation parameters
        ''' rather than a ServisiRequest, and returns the service's string reply directly.
        ''' </summary>
        Public Function CD_AzurirajSamoSifru_i_Status(ByVal FirmaID As String, ByVal iID As Integer, ByVal Sifra As String, ByVal Status As Short) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.CD_AzurirajSamoSifru_i_Status
            Return MyBase.Channel.CD_AzurirajSamoSifru_i_Status(FirmaID, iID, Sifra, Status)
        End Function
        
        ''' <summary>
        ''' Begin implementation that forwards the four values plus the callback and state to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginCD_AzurirajSamoSifru_i_Status(ByVal FirmaID As String, ByVal iID As Integer, ByVal Sifra As String, ByVal Status As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginCD_AzurirajSamoSifru_i_Status
            Return MyBase.Channel.BeginCD_AzurirajSamoSifru_i_Status(FirmaID, iID, Sifra, Status, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the string reply of a call started by BeginCD_AzurirajSamoSifru_i_Status; unlike
        ''' the SkladCijene operations, no odgovor code is split out.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndCD_AzurirajSamoSifru_i_Status(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.EndCD_AzurirajSamoSifru_i_Status
            Return MyBase.Channel.EndCD_AzurirajSamoSifru_i_Status(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the array built in CD_AzurirajSamoSifru_i_StatusAsync by position: 0 FirmaID, 1
        ''' iID, 2 Sifra, 3 Status.
        ''' </summary>
        Private Function OnBeginCD_AzurirajSamoSifru_i_Status(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' The array holds iID boxed as an Integer and Status boxed as a Short, and CType
            ' converts each back to its parameter type.
            Dim iID As Integer = CType(inValues(1),Integer)
            Dim Sifra As String = CType(inValues(2),String)
            Dim Status As Short = CType(inValues(3),Short)
            Return Me.BeginCD_AzurirajSamoSifru_i_Status(FirmaID, iID, Sifra, Status, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single string reply in a one-element array, so e.Results(0) is the reply and
        ''' there is no index 1.
        ''' </summary>
        Private Function OnEndCD_AzurirajSamoSifru_i_Status(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndCD_AzurirajSamoSifru_i_Status(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises CD_AzurirajSamoSifru_i_StatusCompleted when a handler is subscribed, building its
        ''' event args from the state InvokeAsync supplies.
        ''' </summary>
        Private Sub OnCD_AzurirajSamoSifru_i_StatusCompleted(ByVal state As Object)
            If (Not (Me.CD_AzurirajSamoSifru_i_StatusCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent CD_AzurirajSamoSifru_i_StatusCompleted(Me, New LineWin.CloudRMServisi.CD_AzurirajSamoSifru_i_StatusCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shorthand that passes Nothing as user state.
        ''' </summary>
        Public Overloads Sub CD_AzurirajSamoSifru_i_StatusAsync(ByVal FirmaID As String, ByVal iID As Integer, ByVal Sifra As String, ByVal Status As Short)
            Me.CD_AzurirajSamoSifru_i_StatusAsync(FirmaID, iID, Sifra, Status, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the OnBegin, OnEnd and OnCompleted delegates once per client instance, then
        ''' starts the call through InvokeAsync.
        ''' </summary>
        Public Overloads Sub CD_AzurirajSamoSifru_i_StatusAsync(ByVal FirmaID As String, ByVal iID As Integer, ByVal Sifra As String, ByVal Status As Short, ByVal userState As Object)
            If (Me.onBeginCD_AzurirajSamoSifru_i_StatusDelegate Is Nothing) Then
                Me.onBeginCD_AzurirajSamoSifru_i_StatusDelegate = AddressOf Me.OnBeginCD_AzurirajSamoSifru_i_Status
            End If
            If (Me.onEndCD_AzurirajSamoSifru_i_StatusDelegate Is Nothing) Then
                Me.onEndCD_AzurirajSamoSifru_i_StatusDelegate = AddressOf Me.OnEndCD_AzurirajSamoSifru_i_Status
            End If
            If (Me.onCD_AzurirajSamoSifru_i_StatusCompletedDelegate Is Nothing) Then
                Me.onCD_AzurirajSamoSifru_i_StatusCompletedDelegate = AddressOf Me.OnCD_AzurirajSamoSifru_i_StatusCompleted
            End If
            ' The four arguments are boxed in the same order that
            ' OnBeginCD_AzurirajSamoSifru_i_Status reads them back.
            MyBase.InvokeAsync(Me.onBeginCD_AzurirajSamoSifru_i_StatusDelegate, New Object() {FirmaID, iID, Sifra, Status}, Me.onEndCD_AzurirajSamoSifru_i_StatusDelegate, Me.onCD_AzurirajSamoSifru_i_StatusCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call like CD_AzurirajSamoSifru_i_Status with one more parameter, the Decimal
        ''' NCDogovorena, sent after Status; the reply is a single string.
        ''' </summary>
        Public Function CD_AzurirajJedanArtikal_Sifra_NC_status(ByVal FirmaID As String, ByVal iID As Integer, ByVal Sifra As String, ByVal Status As Short, ByVal NCDogovorena As Decimal) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.CD_AzurirajJedanArtikal_Sifra_NC_status
            Return MyBase.Channel.CD_AzurirajJedanArtikal_Sifra_NC_status(FirmaID, iID, Sifra, Status, NCDogovorena)
        End Function
        
        ''' <summary>
        ''' Begin implementation forwarding all five values, the callback and the state to the
        ''' channel in the same order as the blocking call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginCD_AzurirajJedanArtikal_Sifra_NC_status(ByVal FirmaID As String, ByVal iID As Integer, ByVal Sifra As String, ByVal Status As Short, ByVal NCDogovorena As Decimal, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginCD_AzurirajJedanArtikal_Sifra_NC_status
            Return MyBase.Channel.BeginCD_AzurirajJedanArtikal_Sifra_NC_status(FirmaID, iID, Sifra, Status, NCDogovorena, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the string reply of a call started by
        ''' BeginCD_AzurirajJedanArtikal_Sifra_NC_status, rethrowing any error from that call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndCD_AzurirajJedanArtikal_Sifra_NC_status(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.EndCD_AzurirajJedanArtikal_Sifra_NC_status
            Return MyBase.Channel.EndCD_AzurirajJedanArtikal_Sifra_NC_status(result)
        End Function
        
        ''' <summary>
        ''' Reads five values from the array built in CD_AzurirajJedanArtikal_Sifra_NC_statusAsync:
        ''' 0 FirmaID, 1 iID, 2 Sifra, 3 Status, 4 NCDogovorena.
        ''' </summary>
        Private Function OnBeginCD_AzurirajJedanArtikal_Sifra_NC_status(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim iID As Integer = CType(inValues(1),Integer)
            Dim Sifra As String = CType(inValues(2),String)
            Dim Status As Short = CType(inValues(3),Short)
            ' NCDogovorena arrives boxed as a Decimal and is converted back before the call.
            Dim NCDogovorena As Decimal = CType(inValues(4),Decimal)
            Return Me.BeginCD_AzurirajJedanArtikal_Sifra_NC_status(FirmaID, iID, Sifra, Status, NCDogovorena, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the reply as a one-element array, so handlers find it at e.Results(0).
        ''' </summary>
        Private Function OnEndCD_AzurirajJedanArtikal_Sifra_NC_status(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndCD_AzurirajJedanArtikal_Sifra_NC_status(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises CD_AzurirajJedanArtikal_Sifra_NC_statusCompleted only when a handler is attached,
        ''' copying results, error, cancel flag and user state from the InvokeAsync args.
        ''' </summary>
        Private Sub OnCD_AzurirajJedanArtikal_Sifra_NC_statusCompleted(ByVal state As Object)
            If (Not (Me.CD_AzurirajJedanArtikal_Sifra_NC_statusCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent CD_AzurirajJedanArtikal_Sifra_NC_statusCompleted(Me, New LineWin.CloudRMServisi.CD_AzurirajJedanArtikal_Sifra_NC_statusCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state, delegating with Nothing.
        ''' </summary>
        Public Overloads Sub CD_AzurirajJedanArtikal_Sifra_NC_statusAsync(ByVal FirmaID As String, ByVal iID As Integer, ByVal Sifra As String, ByVal Status As Short, ByVal NCDogovorena As Decimal)
            Me.CD_AzurirajJedanArtikal_Sifra_NC_statusAsync(FirmaID, iID, Sifra, Status, NCDogovorena, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates and stores the three delegates for this operation before handing the
        ''' five-value argument array to InvokeAsync.
        ''' </summary>
        Public Overloads Sub CD_AzurirajJedanArtikal_Sifra_NC_statusAsync(ByVal FirmaID As String, ByVal iID As Integer, ByVal Sifra As String, ByVal Status As Short, ByVal NCDogovorena As Decimal, ByVal userState As Object)
            If (Me.onBeginCD_AzurirajJedanArtikal_Sifra_NC_statusDelegate Is Nothing) Then
                Me.onBeginCD_AzurirajJedanArtikal_Sifra_NC_statusDelegate = AddressOf Me.OnBeginCD_AzurirajJedanArtikal_Sifra_NC_status
            End If
            If (Me.onEndCD_AzurirajJedanArtikal_Sifra_NC_statusDelegate Is Nothing) Then
                Me.onEndCD_AzurirajJedanArtikal_Sifra_NC_statusDelegate = AddressOf Me.OnEndCD_AzurirajJedanArtikal_Sifra_NC_status
            End If
            If (Me.onCD_AzurirajJedanArtikal_Sifra_NC_statusCompletedDelegate Is Nothing) Then
                Me.onCD_AzurirajJedanArtikal_Sifra_NC_statusCompletedDelegate = AddressOf Me.OnCD_AzurirajJedanArtikal_Sifra_NC_statusCompleted
            End If
            ' The array order must match the positions
            ' OnBeginCD_AzurirajJedanArtikal_Sifra_NC_status reads, with NCDogovorena last at
            ' index 4.
            MyBase.InvokeAsync(Me.onBeginCD_AzurirajJedanArtikal_Sifra_NC_statusDelegate, New Object() {FirmaID, iID, Sifra, Status, NCDogovorena}, Me.onEndCD_AzurirajJedanArtikal_Sifra_NC_statusDelegate, Me.onCD_AzurirajJedanArtikal_Sifra_NC_statusCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends ten values in the order FirmaID, iId, Sifra, Naziv, NCNeto,
        ''' PopustPos, Marza, VPC, MPC, status, and returns the service's string reply. Five
        ''' consecutive parameters are Decimal, so swapped arguments at a call site still compile
        ''' and reach the service silently.
        ''' </summary>
        Public Function CD_AzuriranjeJednogArtikla(ByVal FirmaID As String, ByVal iId As Integer, ByVal Sifra As String, ByVal Naziv As String, ByVal NCNeto As Decimal, ByVal PopustPos As Decimal, ByVal Marza As Decimal, ByVal VPC As Decimal, ByVal MPC As Decimal, ByVal status As Short) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.CD_AzuriranjeJednogArtikla
            Return MyBase.Channel.CD_AzuriranjeJednogArtikla(FirmaID, iId, Sifra, Naziv, NCNeto, PopustPos, Marza, VPC, MPC, status)
        End Function
        
    End Class
End Namespace
