' Exposes the Tenderi_* operations of the ICloudRMServisi service contract, plus
' Report_PrometArtikala, through a WCF ClientBase proxy in up to three calling styles: blocking
' calls, Begin/End pairs and event-based Async methods. Members that take the contract's request
' message types forward straight to the base Channel. The flat-parameter overloads pack arguments
' into a request object, call back through the interface, and unpack the response fields into a
' return value and ByRef outputs. The event-based path runs XAsync, InvokeAsync, OnBeginX and
' BeginX, then OnEndX and EndX, and finally OnXCompleted, which raises XCompleted; object arrays
' carry arguments and results between these steps by position. The step delegates are created on
' first use, kept in per-operation fields, and reused by later calls on the same proxy instance.
Namespace CloudRMServisi
    
    Partial Public Class CloudRMServisiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi)
        Implements LineWin.CloudRMServisi.ICloudRMServisi
        
        ''' <summary>
        ''' Completion callback for the event-based PopulateGridSta call, handed to InvokeAsync as
        ''' its completed delegate. The state argument is the base class's
        ''' InvokeAsyncCompletedEventArgs, carrying the results array, any error, the cancelled flag
        ''' and the caller's userState.
        ''' </summary>
        Private Sub OnTenderiOdobrenja_PopulateGridStaCompleted(ByVal state As Object)
            ' The implicit backing field of the event is Nothing while no handler is attached. In
            ' that case nothing is raised, so the results and any error from the call are simply
            ' dropped.
            If (Not (Me.TenderiOdobrenja_PopulateGridStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged into the
                ' operation-specific event args, so handlers see the same positional results array
                ' the end step produced.
                RaiseEvent TenderiOdobrenja_PopulateGridStaCompleted(Me, New TenderiOdobrenja_PopulateGridStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Callers that start several
        ''' overlapping calls on one proxy need the other overload to tell the completions apart.
        ''' </summary>
        Public Overloads Sub TenderiOdobrenja_PopulateGridStaAsync(ByVal FirmaID As String, ByVal ID As Integer)
            Me.TenderiOdobrenja_PopulateGridStaAsync(FirmaID, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking and returns at once. The result arrives only through
        ''' the PopulateGridStaCompleted event, never as a return value.
        ''' </summary>
        Public Overloads Sub TenderiOdobrenja_PopulateGridStaAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
            ' Each delegate is created only once per proxy instance and then reused, so repeated
            ' Async calls do not allocate new delegates; the three checks are independent and may
            ' be reached in any order.
            If (Me.onBeginTenderiOdobrenja_PopulateGridStaDelegate Is Nothing) Then
                Me.onBeginTenderiOdobrenja_PopulateGridStaDelegate = AddressOf Me.OnBeginTenderiOdobrenja_PopulateGridSta
            End If
            If (Me.onEndTenderiOdobrenja_PopulateGridStaDelegate Is Nothing) Then
                Me.onEndTenderiOdobrenja_PopulateGridStaDelegate = AddressOf Me.OnEndTenderiOdobrenja_PopulateGridSta
            End If
            If (Me.onTenderiOdobrenja_PopulateGridStaCompletedDelegate Is Nothing) Then
                Me.onTenderiOdobrenja_PopulateGridStaCompletedDelegate = AddressOf Me.OnTenderiOdobrenja_PopulateGridStaCompleted
            End If
            ' The argument array {FirmaID, ID} is what the begin delegate receives as inValues, so
            ' its order must match the indexes that delegate reads. Any failure during the end
            ' step reaches handlers as e.Error instead of being thrown here.
            MyBase.InvokeAsync(Me.onBeginTenderiOdobrenja_PopulateGridStaDelegate, New Object() {FirmaID, ID}, Me.onEndTenderiOdobrenja_PopulateGridStaDelegate, Me.onTenderiOdobrenja_PopulateGridStaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract-level method taking the whole request message; EditorBrowsable Advanced hides
        ''' it from default IntelliSense lists so callers see the flat overload first. It forwards
        ''' to the base Channel, which the base class opens on first use.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Tenderi_LoadZag(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.Tenderi_LoadZag
            Return MyBase.Channel.Tenderi_LoadZag(request)
        End Function
        
        ''' <summary>
        ''' Blocking flat-parameter form: wraps FirmaID and ID in a ServisiRequestID, waits for the
        ''' service, and returns the response's XDT table while sOdgovor receives the response's
        ''' text field.
        ''' </summary>
        Public Function Tenderi_LoadZag(ByVal FirmaID As String, ByVal ID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            ' Casting Me to the interface dispatches to the message-typed Tenderi_LoadZag above,
            ' so both overloads share one path to the channel.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).Tenderi_LoadZag(inValue)
            ' OutAttribute makes sOdgovor an out parameter for other .NET languages. It is always
            ' overwritten from the response, so any value the caller passed in is ignored.
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Begin half of the message-typed asynchronous pattern. The returned IAsyncResult must
        ''' later be passed to EndTenderi_LoadZag to obtain the response or the service's exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginTenderi_LoadZag(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginTenderi_LoadZag
            Return MyBase.Channel.BeginTenderi_LoadZag(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flat-parameter Begin form: builds the same ServisiRequestID as the blocking overload,
        ''' then starts the call through the interface so it reaches the message-typed Begin method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginTenderi_LoadZag(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginTenderi_LoadZag(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by either BeginTenderi_LoadZag overload and returns the whole
        ''' response message; a failure in the call is thrown from here, not from Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndTenderi_LoadZag(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndTenderi_LoadZag
            Return MyBase.Channel.EndTenderi_LoadZag(result)
        End Function
        
        ''' <summary>
        ''' Flat End form: takes the response message from the interface End method and splits it
        ''' into the XDT return value and the sOdgovor out parameter, mirroring the blocking
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndTenderi_LoadZag(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndTenderi_LoadZag(result)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Begin step used by InvokeAsync. It unpacks the positional argument array built in
        ''' Tenderi_LoadZagAsync and starts the flat Begin overload with the base class's callback
        ''' and state.
        ''' </summary>
        Private Function OnBeginTenderi_LoadZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Index 0 is FirmaID and index 1 is ID, matching the array {FirmaID, ID} built in
            ' Tenderi_LoadZagAsync; reordering either side breaks the casts or swaps the values.
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginTenderi_LoadZag(FirmaID, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End step used by InvokeAsync. It turns the typed results of the flat End overload into
        ''' the object array that later becomes e.Results in the completed event.
        ''' </summary>
        Private Function OnEndTenderi_LoadZag(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization gives the type's default, here Nothing for String,
            ' only to satisfy definite assignment before the ByRef call replaces it.
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndTenderi_LoadZag(result, sOdgovor)
            ' Results order is out parameter first and return value last: {sOdgovor, table}. Code
            ' that reads e.Results by index depends on this order.
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Completed callback for LoadZag. Like the PopulateGridSta handler, it raises nothing when
        ''' no handler is attached to Tenderi_LoadZagCompleted.
        ''' </summary>
        Private Sub OnTenderi_LoadZagCompleted(ByVal state As Object)
            If (Not (Me.Tenderi_LoadZagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent Tenderi_LoadZagCompleted(Me, New Tenderi_LoadZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shortcut for the Async overload with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Tenderi_LoadZagAsync(ByVal FirmaID As String, ByVal ID As Integer)
            Me.Tenderi_LoadZagAsync(FirmaID, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based LoadZag call: the three step delegates are cached on first use, then the
        ''' base InvokeAsync runs begin, end and completion in that order.
        ''' </summary>
        Public Overloads Sub Tenderi_LoadZagAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginTenderi_LoadZagDelegate Is Nothing) Then
                Me.onBeginTenderi_LoadZagDelegate = AddressOf Me.OnBeginTenderi_LoadZag
            End If
            If (Me.onEndTenderi_LoadZagDelegate Is Nothing) Then
                Me.onEndTenderi_LoadZagDelegate = AddressOf Me.OnEndTenderi_LoadZag
            End If
            If (Me.onTenderi_LoadZagCompletedDelegate Is Nothing) Then
                Me.onTenderi_LoadZagCompletedDelegate = AddressOf Me.OnTenderi_LoadZagCompleted
            End If
            ' The base class delivers the completion through the synchronization context captured
            ' at this call, so in a UI application Tenderi_LoadZagCompleted handlers run on the
            ' calling thread.
            MyBase.InvokeAsync(Me.onBeginTenderi_LoadZagDelegate, New Object() {FirmaID, ID}, Me.onEndTenderi_LoadZagDelegate, Me.onTenderi_LoadZagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-typed LoadSta call. It takes the same ServisiRequestID and returns the same
        ''' ServisiResponseDT shape as LoadZag, only through a different contract operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Tenderi_LoadSta(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.Tenderi_LoadSta
            Return MyBase.Channel.Tenderi_LoadSta(request)
        End Function
        
        ''' <summary>
        ''' Blocking LoadSta with flat parameters: returns XDT from the response and sets sOdgovor
        ''' from it, exactly as the LoadZag overload does.
        ''' </summary>
        Public Function Tenderi_LoadSta(ByVal FirmaID As String, ByVal ID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            ' The interface cast routes through the message-typed implementation, which alone
            ' talks to the Channel.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).Tenderi_LoadSta(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Starts LoadSta asynchronously with a prebuilt request; it must be paired with
        ''' EndTenderi_LoadSta on the same IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginTenderi_LoadSta(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginTenderi_LoadSta
            Return MyBase.Channel.BeginTenderi_LoadSta(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flat Begin form: the request is built here, so the caller only supplies the callback and
        ''' state that the base pattern passes back at completion.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginTenderi_LoadSta(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginTenderi_LoadSta(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the response for a LoadSta call started with either Begin overload, rethrowing
        ''' any service or communication failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndTenderi_LoadSta(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndTenderi_LoadSta
            Return MyBase.Channel.EndTenderi_LoadSta(result)
        End Function
        
        ''' <summary>
        ''' Splits the LoadSta response into the returned table and the sOdgovor out value.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndTenderi_LoadSta(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndTenderi_LoadSta(result)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Reads FirmaID from index 0 and ID from index 1 of the array built in
        ''' Tenderi_LoadStaAsync, then starts the flat Begin overload.
        ''' </summary>
        Private Function OnBeginTenderi_LoadSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginTenderi_LoadSta(FirmaID, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the results array for the LoadSta completed event from the flat End overload's
        ''' outputs.
        ''' </summary>
        Private Function OnEndTenderi_LoadSta(ByVal result As System.IAsyncResult) As Object()
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndTenderi_LoadSta(result, sOdgovor)
            ' Same order as LoadZag: {sOdgovor, table}, with the out value before the return
            ' value.
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Tenderi_LoadStaCompleted with the base class's results and status only when a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnTenderi_LoadStaCompleted(ByVal state As Object)
            If (Not (Me.Tenderi_LoadStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent Tenderi_LoadStaCompleted(Me, New Tenderi_LoadStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the full Async overload with no userState.
        ''' </summary>
        Public Overloads Sub Tenderi_LoadStaAsync(ByVal FirmaID As String, ByVal ID As Integer)
            Me.Tenderi_LoadStaAsync(FirmaID, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based LoadSta: caches the begin, end and completed delegates on first use and
        ''' hands them with the arguments to InvokeAsync.
        ''' </summary>
        Public Overloads Sub Tenderi_LoadStaAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginTenderi_LoadStaDelegate Is Nothing) Then
                Me.onBeginTenderi_LoadStaDelegate = AddressOf Me.OnBeginTenderi_LoadSta
            End If
            If (Me.onEndTenderi_LoadStaDelegate Is Nothing) Then
                Me.onEndTenderi_LoadStaDelegate = AddressOf Me.OnEndTenderi_LoadSta
            End If
            If (Me.onTenderi_LoadStaCompletedDelegate Is Nothing) Then
                Me.onTenderi_LoadStaCompletedDelegate = AddressOf Me.OnTenderi_LoadStaCompleted
            End If
            ' The arguments are packed as {FirmaID, ID}, the layout that OnBeginTenderi_LoadSta
            ' expects.
            MyBase.InvokeAsync(Me.onBeginTenderi_LoadStaDelegate, New Object() {FirmaID, ID}, Me.onEndTenderi_LoadStaDelegate, Me.onTenderi_LoadStaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-typed save of a Zag record; it sends a SnimiZagRequest and gets back a
        ''' SnimiResponse carrying newID, oldID and sOdgovor.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Tenderi_SnimiZag(ByVal request As LineWin.CloudRMServisi.SnimiZagRequest) As LineWin.CloudRMServisi.SnimiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.Tenderi_SnimiZag
            Return MyBase.Channel.Tenderi_SnimiZag(request)
        End Function
        
        ''' <summary>
        ''' Blocking save with flat parameters: Tip, isNew and the xDT table travel in the request,
        ''' and of the three response fields newID is returned while oldID and sOdgovor come back by
        ''' reference.
        ''' </summary>
        Public Function Tenderi_SnimiZag(ByVal FirmaID As String, ByVal Tip As Byte, ByVal isNew As Boolean, ByVal xDT As System.Data.DataTable, <System.Runtime.InteropServices.OutAttribute()> ByRef oldID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As Integer
            Dim inValue As LineWin.CloudRMServisi.SnimiZagRequest = New LineWin.CloudRMServisi.SnimiZagRequest()
            inValue.FirmaID = FirmaID
            inValue.Tip = Tip
            inValue.isNew = isNew
            inValue.xDT = xDT
            ' Dispatches through the interface to the message-typed Tenderi_SnimiZag, which
            ' forwards the request to the Channel.
            Dim retVal As LineWin.CloudRMServisi.SnimiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).Tenderi_SnimiZag(inValue)
            ' The return value and the two out values come from one response. For a response with
            ' oldID 12 and newID 57, the caller gets 57 returned and oldID set to 12.
            oldID = retVal.oldID
            sOdgovor = retVal.sOdgovor
            Return retVal.newID
        End Function
        
        ''' <summary>
        ''' Starts a message-typed save; its result can only be read through EndTenderi_SnimiZag on
        ''' the same IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginTenderi_SnimiZag(ByVal request As LineWin.CloudRMServisi.SnimiZagRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginTenderi_SnimiZag
            Return MyBase.Channel.BeginTenderi_SnimiZag(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flat Begin form of the save: builds the SnimiZagRequest from the four values and starts
        ''' the call through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginTenderi_SnimiZag(ByVal FirmaID As String, ByVal Tip As Byte, ByVal isNew As Boolean, ByVal xDT As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.SnimiZagRequest = New LineWin.CloudRMServisi.SnimiZagRequest()
            inValue.FirmaID = FirmaID
            inValue.Tip = Tip
            inValue.isNew = isNew
            inValue.xDT = xDT
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginTenderi_SnimiZag(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends a save started by either Begin overload and returns the whole SnimiResponse,
        ''' rethrowing any failure of the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndTenderi_SnimiZag(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.SnimiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.EndTenderi_SnimiZag
            Return MyBase.Channel.EndTenderi_SnimiZag(result)
        End Function
        
        ''' <summary>
        ''' Flat End form: unpacks newID as the return value and oldID and sOdgovor as out values,
        ''' the same split as the blocking overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndTenderi_SnimiZag(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef oldID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As Integer
            Dim retVal As LineWin.CloudRMServisi.SnimiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndTenderi_SnimiZag(result)
            oldID = retVal.oldID
            sOdgovor = retVal.sOdgovor
            Return retVal.newID
        End Function
        
        ''' <summary>
        ''' Begin step for the event-based save: unpacks the four positional arguments built in
        ''' Tenderi_SnimiZagAsync.
        ''' </summary>
        Private Function OnBeginTenderi_SnimiZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' Tip was boxed from a Byte when the array was built, so this cast reads it back as a
            ' Byte.
            Dim Tip As Byte = CType(inValues(1),Byte)
            Dim isNew As Boolean = CType(inValues(2),Boolean)
            ' The DataTable is passed by reference, not copied, so changes the caller makes to it
            ' before the request is serialized could be sent with it.
            Dim xDT As System.Data.DataTable = CType(inValues(3),System.Data.DataTable)
            Return Me.BeginTenderi_SnimiZag(FirmaID, Tip, isNew, xDT, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End step for the event-based save: collects both out values and the new ID into one
        ''' results array.
        ''' </summary>
        Private Function OnEndTenderi_SnimiZag(ByVal result As System.IAsyncResult) As Object()
            ' Default-initialised placeholders (0 and Nothing); the End call overwrites both
            ' before they are read.
            Dim oldID As Integer = Me.GetDefaultValueForInitialization(Of Integer)
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Integer = Me.EndTenderi_SnimiZag(result, oldID, sOdgovor)
            ' Results order is {oldID, sOdgovor, newID}, with out values first in declaration
            ' order and the return value last. The response above would give {12, sOdgovor, 57}.
            Return New Object() {oldID, sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Tenderi_SnimiZagCompleted when at least one handler is attached, passing on the
        ''' three-element results array and any error.
        ''' </summary>
        Private Sub OnTenderi_SnimiZagCompleted(ByVal state As Object)
            If (Not (Me.Tenderi_SnimiZagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent Tenderi_SnimiZagCompleted(Me, New Tenderi_SnimiZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Async save with no userState; it forwards to the five-argument overload.
        ''' </summary>
        Public Overloads Sub Tenderi_SnimiZagAsync(ByVal FirmaID As String, ByVal Tip As Byte, ByVal isNew As Boolean, ByVal xDT As System.Data.DataTable)
            Me.Tenderi_SnimiZagAsync(FirmaID, Tip, isNew, xDT, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based save: caches the step delegates once per proxy and starts the operation
        ''' through InvokeAsync without blocking.
        ''' </summary>
        Public Overloads Sub Tenderi_SnimiZagAsync(ByVal FirmaID As String, ByVal Tip As Byte, ByVal isNew As Boolean, ByVal xDT As System.Data.DataTable, ByVal userState As Object)
            If (Me.onBeginTenderi_SnimiZagDelegate Is Nothing) Then
                Me.onBeginTenderi_SnimiZagDelegate = AddressOf Me.OnBeginTenderi_SnimiZag
            End If
            If (Me.onEndTenderi_SnimiZagDelegate Is Nothing) Then
                Me.onEndTenderi_SnimiZagDelegate = AddressOf Me.OnEndTenderi_SnimiZag
            End If
            If (Me.onTenderi_SnimiZagCompletedDelegate Is Nothing) Then
                Me.onTenderi_SnimiZagCompletedDelegate = AddressOf Me.OnTenderi_SnimiZagCompleted
            End If
            ' The arguments are packed as {FirmaID, Tip, isNew, xDT}, the exact order that
            ' OnBeginTenderi_SnimiZag reads by index 0 to 3.
            MyBase.InvokeAsync(Me.onBeginTenderi_SnimiZagDelegate, New Object() {FirmaID, Tip, isNew, xDT}, Me.onEndTenderi_SnimiZagDelegate, Me.onTenderi_SnimiZagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-typed save of a Sta record. It reuses the SnimiZagRequest type, so it sends the
        ''' same fields as the Zag save and receives the same SnimiResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Tenderi_SnimiSta(ByVal request As LineWin.CloudRMServisi.SnimiZagRequest) As LineWin.CloudRMServisi.SnimiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.Tenderi_SnimiSta
            Return MyBase.Channel.Tenderi_SnimiSta(request)
        End Function
        
        ''' <summary>
        ''' Blocking Sta save: packs the flat values into a SnimiZagRequest and returns newID, with
        ''' oldID and sOdgovor set by reference.
        ''' </summary>
        Public Function Tenderi_SnimiSta(ByVal FirmaID As String, ByVal Tip As Byte, ByVal isNew As Boolean, ByVal xDT As System.Data.DataTable, <System.Runtime.InteropServices.OutAttribute()> ByRef oldID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As Integer
            Dim inValue As LineWin.CloudRMServisi.SnimiZagRequest = New LineWin.CloudRMServisi.SnimiZagRequest()
            inValue.FirmaID = FirmaID
            inValue.Tip = Tip
            inValue.isNew = isNew
            inValue.xDT = xDT
            ' Goes through the interface so that the request reaches the Channel only via the
            ' message-typed Tenderi_SnimiSta.
            Dim retVal As LineWin.CloudRMServisi.SnimiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).Tenderi_SnimiSta(inValue)
            oldID = retVal.oldID
            sOdgovor = retVal.sOdgovor
            Return retVal.newID
        End Function
        
        ''' <summary>
        ''' Begin half of the message-typed Sta save; it must be ended with EndTenderi_SnimiSta.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginTenderi_SnimiSta(ByVal request As LineWin.CloudRMServisi.SnimiZagRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginTenderi_SnimiSta
            Return MyBase.Channel.BeginTenderi_SnimiSta(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flat Begin form of the Sta save; it builds the request exactly as the blocking overload
        ''' does.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginTenderi_SnimiSta(ByVal FirmaID As String, ByVal Tip As Byte, ByVal isNew As Boolean, ByVal xDT As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.SnimiZagRequest = New LineWin.CloudRMServisi.SnimiZagRequest()
            inValue.FirmaID = FirmaID
            inValue.Tip = Tip
            inValue.isNew = isNew
            inValue.xDT = xDT
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginTenderi_SnimiSta(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the SnimiResponse of a started Sta save, or throws the failure that occurred
        ''' during the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndTenderi_SnimiSta(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.SnimiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.EndTenderi_SnimiSta
            Return MyBase.Channel.EndTenderi_SnimiSta(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the Sta save response into newID as the return value and oldID and sOdgovor as
        ''' out values.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndTenderi_SnimiSta(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef oldID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As Integer
            Dim retVal As LineWin.CloudRMServisi.SnimiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndTenderi_SnimiSta(result)
            oldID = retVal.oldID
            sOdgovor = retVal.sOdgovor
            Return retVal.newID
        End Function
        
        ''' <summary>
        ''' Reads the four positional arguments in the order that Tenderi_SnimiStaAsync packed them
        ''' and starts the flat Begin overload.
        ''' </summary>
        Private Function OnBeginTenderi_SnimiSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Tip As Byte = CType(inValues(1),Byte)
            Dim isNew As Boolean = CType(inValues(2),Boolean)
            Dim xDT As System.Data.DataTable = CType(inValues(3),System.Data.DataTable)
            Return Me.BeginTenderi_SnimiSta(FirmaID, Tip, isNew, xDT, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Produces the results array for the Sta save completed event from the flat End overload.
        ''' </summary>
        Private Function OnEndTenderi_SnimiSta(ByVal result As System.IAsyncResult) As Object()
            Dim oldID As Integer = Me.GetDefaultValueForInitialization(Of Integer)
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Integer = Me.EndTenderi_SnimiSta(result, oldID, sOdgovor)
            ' Same layout as the Zag save, {oldID, sOdgovor, newID}, so both save events can index
            ' their results the same way.
            Return New Object() {oldID, sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Tenderi_SnimiStaCompleted only when a handler exists; with no handler, the
        ''' outcome of the call is dropped.
        ''' </summary>
        Private Sub OnTenderi_SnimiStaCompleted(ByVal state As Object)
            If (Not (Me.Tenderi_SnimiStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent Tenderi_SnimiStaCompleted(Me, New Tenderi_SnimiStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Async Sta save with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Tenderi_SnimiStaAsync(ByVal FirmaID As String, ByVal Tip As Byte, ByVal isNew As Boolean, ByVal xDT As System.Data.DataTable)
            Me.Tenderi_SnimiStaAsync(FirmaID, Tip, isNew, xDT, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based Sta save: lazily creates the three step delegates and starts the call
        ''' through the base InvokeAsync.
        ''' </summary>
        Public Overloads Sub Tenderi_SnimiStaAsync(ByVal FirmaID As String, ByVal Tip As Byte, ByVal isNew As Boolean, ByVal xDT As System.Data.DataTable, ByVal userState As Object)
            If (Me.onBeginTenderi_SnimiStaDelegate Is Nothing) Then
                Me.onBeginTenderi_SnimiStaDelegate = AddressOf Me.OnBeginTenderi_SnimiSta
            End If
            If (Me.onEndTenderi_SnimiStaDelegate Is Nothing) Then
                Me.onEndTenderi_SnimiStaDelegate = AddressOf Me.OnEndTenderi_SnimiSta
            End If
            If (Me.onTenderi_SnimiStaCompletedDelegate Is Nothing) Then
                Me.onTenderi_SnimiStaCompletedDelegate = AddressOf Me.OnTenderi_SnimiStaCompleted
            End If
            ' The argument order {FirmaID, Tip, isNew, xDT} must stay in step with the indexes in
            ' OnBeginTenderi_SnimiSta.
            MyBase.InvokeAsync(Me.onBeginTenderi_SnimiStaDelegate, New Object() {FirmaID, Tip, isNew, xDT}, Me.onEndTenderi_SnimiStaDelegate, Me.onTenderi_SnimiStaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike the load and save calls, this operation's contract takes plain parameters and
        ''' returns a String directly, so there is no request or response wrapper and no flat
        ''' overload.
        ''' </summary>
        Public Function Tenderi_DeleteZag(ByVal FirmaID As String, ByVal iID As Integer, ByVal bImaDDC As Boolean) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.Tenderi_DeleteZag
            Return MyBase.Channel.Tenderi_DeleteZag(FirmaID, iID, bImaDDC)
        End Function
        
        ''' <summary>
        ''' Begin form of the Zag delete, passing the three values straight through to the Channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginTenderi_DeleteZag(ByVal FirmaID As String, ByVal iID As Integer, ByVal bImaDDC As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginTenderi_DeleteZag
            Return MyBase.Channel.BeginTenderi_DeleteZag(FirmaID, iID, bImaDDC, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String produced by the service for a delete started with
        ''' BeginTenderi_DeleteZag, or throws the call's failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndTenderi_DeleteZag(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.EndTenderi_DeleteZag
            Return MyBase.Channel.EndTenderi_DeleteZag(result)
        End Function
        
        ''' <summary>
        ''' Unpacks FirmaID, iID and bImaDDC from indexes 0, 1 and 2 of the array built in
        ''' Tenderi_DeleteZagAsync.
        ''' </summary>
        Private Function OnBeginTenderi_DeleteZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim iID As Integer = CType(inValues(1),Integer)
            Dim bImaDDC As Boolean = CType(inValues(2),Boolean)
            Return Me.BeginTenderi_DeleteZag(FirmaID, iID, bImaDDC, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End step for the event-based Zag delete; there are no out parameters, so the only result
        ''' is the returned String.
        ''' </summary>
        Private Function OnEndTenderi_DeleteZag(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndTenderi_DeleteZag(result)
            ' A one-element results array, so the String is the only entry, at index 0 of
            ' e.Results.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Tenderi_DeleteZagCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnTenderi_DeleteZagCompleted(ByVal state As Object)
            If (Not (Me.Tenderi_DeleteZagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent Tenderi_DeleteZagCompleted(Me, New Tenderi_DeleteZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Async Zag delete with no userState.
        ''' </summary>
        Public Overloads Sub Tenderi_DeleteZagAsync(ByVal FirmaID As String, ByVal iID As Integer, ByVal bImaDDC As Boolean)
            Me.Tenderi_DeleteZagAsync(FirmaID, iID, bImaDDC, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based Zag delete: creates the step delegates once per instance and starts the call
        ''' without blocking.
        ''' </summary>
        Public Overloads Sub Tenderi_DeleteZagAsync(ByVal FirmaID As String, ByVal iID As Integer, ByVal bImaDDC As Boolean, ByVal userState As Object)
            If (Me.onBeginTenderi_DeleteZagDelegate Is Nothing) Then
                Me.onBeginTenderi_DeleteZagDelegate = AddressOf Me.OnBeginTenderi_DeleteZag
            End If
            If (Me.onEndTenderi_DeleteZagDelegate Is Nothing) Then
                Me.onEndTenderi_DeleteZagDelegate = AddressOf Me.OnEndTenderi_DeleteZag
            End If
            If (Me.onTenderi_DeleteZagCompletedDelegate Is Nothing) Then
                Me.onTenderi_DeleteZagCompletedDelegate = AddressOf Me.OnTenderi_DeleteZagCompleted
            End If
            ' Arguments are packed as {FirmaID, iID, bImaDDC}, matching the index order in
            ' OnBeginTenderi_DeleteZag.
            MyBase.InvokeAsync(Me.onBeginTenderi_DeleteZagDelegate, New Object() {FirmaID, iID, bImaDDC}, Me.onEndTenderi_DeleteZagDelegate, Me.onTenderi_DeleteZagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sta delete with plain parameters, forwarded directly to the Channel. It differs from the
        ''' Zag delete only in having no bImaDDC flag.
        ''' </summary>
        Public Function Tenderi_DeleteSta(ByVal FirmaID As String, ByVal iID As Integer) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.Tenderi_DeleteSta
            Return MyBase.Channel.Tenderi_DeleteSta(FirmaID, iID)
        End Function
        
        ''' <summary>
        ''' Begin form of the Sta delete; the matching EndTenderi_DeleteSta returns the service's
        ''' String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginTenderi_DeleteSta(ByVal FirmaID As String, ByVal iID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginTenderi_DeleteSta
            Return MyBase.Channel.BeginTenderi_DeleteSta(FirmaID, iID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a Sta delete and returns its String result, rethrowing any failure of the
        ''' call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndTenderi_DeleteSta(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.EndTenderi_DeleteSta
            Return MyBase.Channel.EndTenderi_DeleteSta(result)
        End Function
        
        ''' <summary>
        ''' Unpacks FirmaID from index 0 and iID from index 1 of the array built in
        ''' Tenderi_DeleteStaAsync.
        ''' </summary>
        Private Function OnBeginTenderi_DeleteSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim iID As Integer = CType(inValues(1),Integer)
            Return Me.BeginTenderi_DeleteSta(FirmaID, iID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the String returned by the Sta delete in a one-element results array for the
        ''' completed event.
        ''' </summary>
        Private Function OnEndTenderi_DeleteSta(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndTenderi_DeleteSta(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Tenderi_DeleteStaCompleted when a handler is attached; otherwise the outcome is
        ''' not reported anywhere.
        ''' </summary>
        Private Sub OnTenderi_DeleteStaCompleted(ByVal state As Object)
            If (Not (Me.Tenderi_DeleteStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent Tenderi_DeleteStaCompleted(Me, New Tenderi_DeleteStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Async Sta delete with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Tenderi_DeleteStaAsync(ByVal FirmaID As String, ByVal iID As Integer)
            Me.Tenderi_DeleteStaAsync(FirmaID, iID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based Sta delete: caches the step delegates on first use, then hands the arguments
        ''' and delegates to InvokeAsync.
        ''' </summary>
        Public Overloads Sub Tenderi_DeleteStaAsync(ByVal FirmaID As String, ByVal iID As Integer, ByVal userState As Object)
            If (Me.onBeginTenderi_DeleteStaDelegate Is Nothing) Then
                Me.onBeginTenderi_DeleteStaDelegate = AddressOf Me.OnBeginTenderi_DeleteSta
            End If
            If (Me.onEndTenderi_DeleteStaDelegate Is Nothing) Then
                Me.onEndTenderi_DeleteStaDelegate = AddressOf Me.OnEndTenderi_DeleteSta
            End If
            If (Me.onTenderi_DeleteStaCompletedDelegate Is Nothing) Then
                Me.onTenderi_DeleteStaCompletedDelegate = AddressOf Me.OnTenderi_DeleteStaCompleted
            End If
            ' The two-element array {FirmaID, iID} is the layout that OnBeginTenderi_DeleteSta
            ' reads.
            MyBase.InvokeAsync(Me.onBeginTenderi_DeleteStaDelegate, New Object() {FirmaID, iID}, Me.onEndTenderi_DeleteStaDelegate, Me.onTenderi_DeleteStaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking report call that forwards every argument, including ByRef sMessage, straight to
        ''' the Channel, so any message set by the service call is written back to the caller's
        ''' variable. No Begin/End or event-based form of it appears here.
        ''' </summary>
        Public Function Report_PrometArtikala(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Boolean, ByVal SamoKasa As Short, ByVal isSamoFisklani As Short, ByVal VrstaJM As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.Report_PrometArtikala
            Return MyBase.Channel.Report_PrometArtikala(FirmaID, Skladiste, OdDat, DoDat, DnevnaObrada, SamoKasa, isSamoFisklani, VrstaJM, sMessage)
        End Function
        
    End Class
    
End Namespace
