' Wraps a group of ICloudRM service operations on the CloudRMClient proxy. These are the Lokacija
' and Rokovi grid queries with their DvaZag variants, plus LoadSta, LoadStaDva and DeleteSta, each
' offered in several calling styles. An interface implementation forwards a request message to the
' ClientBase channel. A flat-parameter overload builds that message and splits the RobnoResponse
' into a returned DataTable and a ByRef sMessage. Begin/End pairs follow the IAsyncResult pattern,
' and event-style ...Async methods hand three cached delegates to ClientBase.InvokeAsync. Those
' delegates pass values through positional object arrays, so packing, unpacking and result indexes
' must stay in step.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.ServiceModel
Namespace CloudRM
Partial Public Class CloudRMClient
    Inherits System.ServiceModel.ClientBase(Of ICloudRM)
    Implements ICloudRM
    
    '''<remarks/>
    Public Overloads Sub PopulateGridStaSerBr_LokacijaAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
        ' The three delegate fields are filled on the first call and reused afterwards, so every
        ' later call of this operation hands InvokeAsync the same delegate instances instead of
        ' allocating new ones.
        If (Me.onBeginPopulateGridStaSerBr_LokacijaDelegate Is Nothing) Then
            Me.onBeginPopulateGridStaSerBr_LokacijaDelegate = AddressOf Me.OnBeginPopulateGridStaSerBr_Lokacija
        End If
        If (Me.onEndPopulateGridStaSerBr_LokacijaDelegate Is Nothing) Then
            Me.onEndPopulateGridStaSerBr_LokacijaDelegate = AddressOf Me.OnEndPopulateGridStaSerBr_Lokacija
        End If
        If (Me.onPopulateGridStaSerBr_LokacijaCompletedDelegate Is Nothing) Then
            Me.onPopulateGridStaSerBr_LokacijaCompletedDelegate = AddressOf Me.OnPopulateGridStaSerBr_LokacijaCompleted
        End If
        ' InvokeAsync passes this array to the begin delegate as inValues, so FirmaID at index 0
        ' and ZagID at index 1 is the order that delegate must read. userState travels unchanged
        ' to the Completed event args, which lets a caller tell overlapping calls apart.
        MyBase.InvokeAsync(Me.onBeginPopulateGridStaSerBr_LokacijaDelegate, New Object() {FirmaID, ZagID}, Me.onEndPopulateGridStaSerBr_LokacijaDelegate, Me.onPopulateGridStaSerBr_LokacijaCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function PopulateGridStaSerBr_LokacijaDvaZag(ByVal request As RobnoStavkeRequest3) As RobnoResponse Implements ICloudRM.PopulateGridStaSerBr_LokacijaDvaZag
        ' Interface implementation that sends the ready-made request over the ClientBase channel.
        ' The flat overload below reaches it through CType(Me, ICloudRM), so both synchronous
        ' paths end in this one channel call.
        Return MyBase.Channel.PopulateGridStaSerBr_LokacijaDvaZag(request)
    End Function
    
    '''<remarks/>
    Public Function PopulateGridStaSerBr_LokacijaDvaZag(ByVal FirmaID As String, ByVal OtacZagID As Integer, ByVal ZagID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As Data.DataTable
        ' Builds the request from the three flat arguments.
        ' BeginPopulateGridStaSerBr_LokacijaDvaZag sets the same three fields, so a new request
        ' field has to be set in both places.
        Dim inValue As RobnoStavkeRequest3 = New RobnoStavkeRequest3()
        inValue.FirmaID = FirmaID
        inValue.OtacZagID = OtacZagID
        inValue.ZagID = ZagID
        ' Blocks until the service replies. A fault or communication exception propagates to the
        ' caller before sMessage is assigned, so the caller's variable keeps whatever it held
        ' before the call.
        Dim retVal As RobnoResponse = CType(Me,ICloudRM).PopulateGridStaSerBr_LokacijaDvaZag(inValue)
        ' The service's text comes back through the ByRef parameter and the table through the
        ' return value. A Nothing response would raise NullReferenceException here.
        sMessage = retVal.sMessage
        Return retVal.retDS
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginPopulateGridStaSerBr_LokacijaDvaZag(ByVal request As RobnoStavkeRequest3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM.BeginPopulateGridStaSerBr_LokacijaDvaZag
        ' callback and asyncState pass straight to the channel. The returned IAsyncResult must
        ' later be handed to EndPopulateGridStaSerBr_LokacijaDvaZag on this same client to collect
        ' the response.
        Return MyBase.Channel.BeginPopulateGridStaSerBr_LokacijaDvaZag(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginPopulateGridStaSerBr_LokacijaDvaZag(ByVal FirmaID As String, ByVal OtacZagID As Integer, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same request construction as the synchronous overload; only the dispatch differs, going
        ' to the Begin interface method instead of the blocking one.
        Dim inValue As RobnoStavkeRequest3 = New RobnoStavkeRequest3()
        inValue.FirmaID = FirmaID
        inValue.OtacZagID = OtacZagID
        inValue.ZagID = ZagID
        Return CType(Me,ICloudRM).BeginPopulateGridStaSerBr_LokacijaDvaZag(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndPopulateGridStaSerBr_LokacijaDvaZag(ByVal result As System.IAsyncResult) As RobnoResponse Implements ICloudRM.EndPopulateGridStaSerBr_LokacijaDvaZag
        ' Following the IAsyncResult pattern, this waits if the call has not yet finished. Any
        ' exception raised by the service call surfaces here rather than from Begin.
        Return MyBase.Channel.EndPopulateGridStaSerBr_LokacijaDvaZag(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndPopulateGridStaSerBr_LokacijaDvaZag(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As Data.DataTable
        ' Unpacks the response exactly as the synchronous overload does, so both paths give
        ' callers the same message and table for the same reply.
        Dim retVal As RobnoResponse = CType(Me,ICloudRM).EndPopulateGridStaSerBr_LokacijaDvaZag(result)
        sMessage = retVal.sMessage
        Return retVal.retDS
    End Function
    
    ''' <summary>
    ''' Begin delegate used by InvokeAsync. For an array {"F1", 7, 12} built by the Async method,
    ''' FirmaID is "F1", OtacZagID 7 and ZagID 12. Swapping the two Integer slots would raise no
    ''' error but would send the IDs exchanged.
    ''' </summary>
    Private Function OnBeginPopulateGridStaSerBr_LokacijaDvaZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim OtacZagID As Integer = CType(inValues(1),Integer)
        Dim ZagID As Integer = CType(inValues(2),Integer)
        Return Me.BeginPopulateGridStaSerBr_LokacijaDvaZag(FirmaID, OtacZagID, ZagID, callback, asyncState)
    End Function
    
    Private Function OnEndPopulateGridStaSerBr_LokacijaDvaZag(ByVal result As System.IAsyncResult) As Object()
        ' The local is passed ByRef to the End overload, which overwrites it with the service's
        ' message; the initial value only gives the variable a definite start.
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
        Dim retVal As DataTable = Me.EndPopulateGridStaSerBr_LokacijaDvaZag(result, sMessage)
        ' Index 0 holds the message and index 1 the table. InvokeAsync puts this array into
        ' e.Results unchanged, so whatever reads the completed event's results depends on this
        ' order.
        Return New Object() {sMessage, retVal}
    End Function
    
    ''' <summary>
    ''' InvokeAsync runs this on the synchronization context captured when the Async method was
    ''' called, so handlers attached from a UI thread run on that thread.
    ''' </summary>
    Private Sub OnPopulateGridStaSerBr_LokacijaDvaZagCompleted(ByVal state As Object)
        ' The hidden ...Event field of a Visual Basic event is Nothing while no handler is
        ' attached; in that case the finished call's results are simply dropped.
        If (Not (Me.PopulateGridStaSerBr_LokacijaDvaZagCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudRM).InvokeAsyncCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied from the base arguments. When the
            ' End step threw, the exception reaches handlers through e.Error instead of being
            ' raised to the caller.
            RaiseEvent PopulateGridStaSerBr_LokacijaDvaZagCompleted(Me, New PopulateGridStaSerBr_LokacijaDvaZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PopulateGridStaSerBr_LokacijaDvaZagAsync(ByVal FirmaID As String, ByVal OtacZagID As Integer, ByVal ZagID As Integer)
        ' Passes Nothing as userState, so handlers of overlapping calls started through this
        ' overload cannot tell them apart by state.
        Me.PopulateGridStaSerBr_LokacijaDvaZagAsync(FirmaID, OtacZagID, ZagID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PopulateGridStaSerBr_LokacijaDvaZagAsync(ByVal FirmaID As String, ByVal OtacZagID As Integer, ByVal ZagID As Integer, ByVal userState As Object)
        ' Lazily creates and caches the begin, end and completed delegates for the DvaZag Lokacija
        ' query, so later calls reuse them.
        If (Me.onBeginPopulateGridStaSerBr_LokacijaDvaZagDelegate Is Nothing) Then
            Me.onBeginPopulateGridStaSerBr_LokacijaDvaZagDelegate = AddressOf Me.OnBeginPopulateGridStaSerBr_LokacijaDvaZag
        End If
        If (Me.onEndPopulateGridStaSerBr_LokacijaDvaZagDelegate Is Nothing) Then
            Me.onEndPopulateGridStaSerBr_LokacijaDvaZagDelegate = AddressOf Me.OnEndPopulateGridStaSerBr_LokacijaDvaZag
        End If
        If (Me.onPopulateGridStaSerBr_LokacijaDvaZagCompletedDelegate Is Nothing) Then
            Me.onPopulateGridStaSerBr_LokacijaDvaZagCompletedDelegate = AddressOf Me.OnPopulateGridStaSerBr_LokacijaDvaZagCompleted
        End If
        ' The order FirmaID, OtacZagID, ZagID must match the indexes read in
        ' OnBeginPopulateGridStaSerBr_LokacijaDvaZag.
        MyBase.InvokeAsync(Me.onBeginPopulateGridStaSerBr_LokacijaDvaZagDelegate, New Object() {FirmaID, OtacZagID, ZagID}, Me.onEndPopulateGridStaSerBr_LokacijaDvaZagDelegate, Me.onPopulateGridStaSerBr_LokacijaDvaZagCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function PopulateGridStaSerBr_Rokovi(ByVal request As RobnoStavkeRequest) As RobnoResponse Implements ICloudRM.PopulateGridStaSerBr_Rokovi
        ' Forwards the two-field RobnoStavkeRequest to the channel. The Rokovi query carries no
        ' OtacZagID, unlike its DvaZag counterpart.
        Return MyBase.Channel.PopulateGridStaSerBr_Rokovi(request)
    End Function
    
    '''<remarks/>
    Public Function PopulateGridStaSerBr_Rokovi(ByVal FirmaID As String, ByVal ZagID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As Data.DataTable
        ' Only FirmaID and ZagID are set; any other request members keep the values the
        ' RobnoStavkeRequest constructor gives them.
        Dim inValue As RobnoStavkeRequest = New RobnoStavkeRequest()
        inValue.FirmaID = FirmaID
        inValue.ZagID = ZagID
        ' Runs synchronously through the interface implementation. A service fault is thrown here,
        ' leaving sMessage unassigned.
        Dim retVal As RobnoResponse = CType(Me,ICloudRM).PopulateGridStaSerBr_Rokovi(inValue)
        sMessage = retVal.sMessage
        Return retVal.retDS
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginPopulateGridStaSerBr_Rokovi(ByVal request As RobnoStavkeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM.BeginPopulateGridStaSerBr_Rokovi
        Return MyBase.Channel.BeginPopulateGridStaSerBr_Rokovi(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginPopulateGridStaSerBr_Rokovi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same two-field request as the blocking overload, dispatched to the Begin interface
        ' method so the calling thread is not held.
        Dim inValue As RobnoStavkeRequest = New RobnoStavkeRequest()
        inValue.FirmaID = FirmaID
        inValue.ZagID = ZagID
        Return CType(Me,ICloudRM).BeginPopulateGridStaSerBr_Rokovi(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndPopulateGridStaSerBr_Rokovi(ByVal result As System.IAsyncResult) As RobnoResponse Implements ICloudRM.EndPopulateGridStaSerBr_Rokovi
        ' Returns the raw RobnoResponse. The ByRef overload below is the one that splits it into
        ' message and table.
        Return MyBase.Channel.EndPopulateGridStaSerBr_Rokovi(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndPopulateGridStaSerBr_Rokovi(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As Data.DataTable
        ' A Nothing response would raise NullReferenceException before sMessage is written.
        Dim retVal As RobnoResponse = CType(Me,ICloudRM).EndPopulateGridStaSerBr_Rokovi(result)
        sMessage = retVal.sMessage
        Return retVal.retDS
    End Function
    
    ''' <summary>
    ''' Reads two slots only: index 0 as the String FirmaID and index 1 as the Integer ZagID,
    ''' matching the array built in PopulateGridStaSerBr_RokoviAsync.
    ''' </summary>
    Private Function OnBeginPopulateGridStaSerBr_Rokovi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim ZagID As Integer = CType(inValues(1),Integer)
        Return Me.BeginPopulateGridStaSerBr_Rokovi(FirmaID, ZagID, callback, asyncState)
    End Function
    
    Private Function OnEndPopulateGridStaSerBr_Rokovi(ByVal result As System.IAsyncResult) As Object()
        ' Seeds the ByRef local so it can be passed to the End overload, which replaces it with
        ' the service's message.
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
        Dim retVal As DataTable = Me.EndPopulateGridStaSerBr_Rokovi(result, sMessage)
        ' Message first, table second, the same result layout every operation in this group uses.
        Return New Object() {sMessage, retVal}
    End Function
    
    ''' <summary>
    ''' Runs after InvokeAsync has finished the End step; raises nothing when no handler is
    ''' subscribed.
    ''' </summary>
    Private Sub OnPopulateGridStaSerBr_RokoviCompleted(ByVal state As Object)
        If (Not (Me.PopulateGridStaSerBr_RokoviCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudRM).InvokeAsyncCompletedEventArgs)
            ' Wraps the base arguments in the operation-specific args type, so handlers of
            ' PopulateGridStaSerBr_RokoviCompleted receive the error, cancellation flag and user
            ' state of this call.
            RaiseEvent PopulateGridStaSerBr_RokoviCompleted(Me, New PopulateGridStaSerBr_RokoviCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PopulateGridStaSerBr_RokoviAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
        ' Delegates to the four-argument overload with userState set to Nothing.
        Me.PopulateGridStaSerBr_RokoviAsync(FirmaID, ZagID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PopulateGridStaSerBr_RokoviAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
        ' First use creates each delegate; later calls find them set and skip straight to
        ' InvokeAsync.
        If (Me.onBeginPopulateGridStaSerBr_RokoviDelegate Is Nothing) Then
            Me.onBeginPopulateGridStaSerBr_RokoviDelegate = AddressOf Me.OnBeginPopulateGridStaSerBr_Rokovi
        End If
        If (Me.onEndPopulateGridStaSerBr_RokoviDelegate Is Nothing) Then
            Me.onEndPopulateGridStaSerBr_RokoviDelegate = AddressOf Me.OnEndPopulateGridStaSerBr_Rokovi
        End If
        If (Me.onPopulateGridStaSerBr_RokoviCompletedDelegate Is Nothing) Then
            Me.onPopulateGridStaSerBr_RokoviCompletedDelegate = AddressOf Me.OnPopulateGridStaSerBr_RokoviCompleted
        End If
        ' Two-element array {FirmaID, ZagID}. For example, {"F1", 12} reaches
        ' OnBeginPopulateGridStaSerBr_Rokovi as FirmaID "F1" and ZagID 12.
        MyBase.InvokeAsync(Me.onBeginPopulateGridStaSerBr_RokoviDelegate, New Object() {FirmaID, ZagID}, Me.onEndPopulateGridStaSerBr_RokoviDelegate, Me.onPopulateGridStaSerBr_RokoviCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function PopulateGridStaSerBr_RokoviDvaZag(ByVal request As RobnoStavkeRequest3) As RobnoResponse Implements ICloudRM.PopulateGridStaSerBr_RokoviDvaZag
        ' Uses RobnoStavkeRequest3, the same message type as the Lokacija DvaZag query, carrying
        ' OtacZagID alongside ZagID.
        Return MyBase.Channel.PopulateGridStaSerBr_RokoviDvaZag(request)
    End Function
    
    '''<remarks/>
    Public Function PopulateGridStaSerBr_RokoviDvaZag(ByVal FirmaID As String, ByVal OtacZagID As Integer, ByVal ZagID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As Data.DataTable
        ' Sets all three fields that BeginPopulateGridStaSerBr_RokoviDvaZag also sets; the two
        ' must change together.
        Dim inValue As RobnoStavkeRequest3 = New RobnoStavkeRequest3()
        inValue.FirmaID = FirmaID
        inValue.OtacZagID = OtacZagID
        inValue.ZagID = ZagID
        Dim retVal As RobnoResponse = CType(Me,ICloudRM).PopulateGridStaSerBr_RokoviDvaZag(inValue)
        sMessage = retVal.sMessage
        Return retVal.retDS
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginPopulateGridStaSerBr_RokoviDvaZag(ByVal request As RobnoStavkeRequest3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM.BeginPopulateGridStaSerBr_RokoviDvaZag
        ' Starts the call on the channel and returns immediately; completion is signalled through
        ' callback or the returned IAsyncResult.
        Return MyBase.Channel.BeginPopulateGridStaSerBr_RokoviDvaZag(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginPopulateGridStaSerBr_RokoviDvaZag(ByVal FirmaID As String, ByVal OtacZagID As Integer, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As RobnoStavkeRequest3 = New RobnoStavkeRequest3()
        inValue.FirmaID = FirmaID
        inValue.OtacZagID = OtacZagID
        inValue.ZagID = ZagID
        ' Dispatches through the interface so both asynchronous entry points share one channel
        ' call.
        Return CType(Me,ICloudRM).BeginPopulateGridStaSerBr_RokoviDvaZag(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndPopulateGridStaSerBr_RokoviDvaZag(ByVal result As System.IAsyncResult) As RobnoResponse Implements ICloudRM.EndPopulateGridStaSerBr_RokoviDvaZag
        ' Waits for the call started by BeginPopulateGridStaSerBr_RokoviDvaZag if it is still
        ' running, then returns its response or throws its fault.
        Return MyBase.Channel.EndPopulateGridStaSerBr_RokoviDvaZag(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndPopulateGridStaSerBr_RokoviDvaZag(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As Data.DataTable
        ' Splits the response into the ByRef message and the returned table, the same way as the
        ' synchronous overload.
        Dim retVal As RobnoResponse = CType(Me,ICloudRM).EndPopulateGridStaSerBr_RokoviDvaZag(result)
        sMessage = retVal.sMessage
        Return retVal.retDS
    End Function
    
    ''' <summary>
    ''' Slot order 0 FirmaID, 1 OtacZagID, 2 ZagID matches the array built in
    ''' PopulateGridStaSerBr_RokoviDvaZagAsync; a mismatch between the two Integers would go
    ''' unnoticed at run time.
    ''' </summary>
    Private Function OnBeginPopulateGridStaSerBr_RokoviDvaZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim OtacZagID As Integer = CType(inValues(1),Integer)
        Dim ZagID As Integer = CType(inValues(2),Integer)
        Return Me.BeginPopulateGridStaSerBr_RokoviDvaZag(FirmaID, OtacZagID, ZagID, callback, asyncState)
    End Function
    
    Private Function OnEndPopulateGridStaSerBr_RokoviDvaZag(ByVal result As System.IAsyncResult) As Object()
        ' Gives the ByRef local a starting value before EndPopulateGridStaSerBr_RokoviDvaZag fills
        ' it.
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
        Dim retVal As DataTable = Me.EndPopulateGridStaSerBr_RokoviDvaZag(result, sMessage)
        Return New Object() {sMessage, retVal}
    End Function
    
    ''' <summary>
    ''' Raises PopulateGridStaSerBr_RokoviDvaZagCompleted only when at least one handler is
    ''' attached; otherwise the results are discarded.
    ''' </summary>
    Private Sub OnPopulateGridStaSerBr_RokoviDvaZagCompleted(ByVal state As Object)
        If (Not (Me.PopulateGridStaSerBr_RokoviDvaZagCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudRM).InvokeAsyncCompletedEventArgs)
            RaiseEvent PopulateGridStaSerBr_RokoviDvaZagCompleted(Me, New PopulateGridStaSerBr_RokoviDvaZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PopulateGridStaSerBr_RokoviDvaZagAsync(ByVal FirmaID As String, ByVal OtacZagID As Integer, ByVal ZagID As Integer)
        ' Overload with no user state; handlers will see Nothing in UserState.
        Me.PopulateGridStaSerBr_RokoviDvaZagAsync(FirmaID, OtacZagID, ZagID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PopulateGridStaSerBr_RokoviDvaZagAsync(ByVal FirmaID As String, ByVal OtacZagID As Integer, ByVal ZagID As Integer, ByVal userState As Object)
        ' Caches the three delegates on first call, as the other Async methods in this group do.
        If (Me.onBeginPopulateGridStaSerBr_RokoviDvaZagDelegate Is Nothing) Then
            Me.onBeginPopulateGridStaSerBr_RokoviDvaZagDelegate = AddressOf Me.OnBeginPopulateGridStaSerBr_RokoviDvaZag
        End If
        If (Me.onEndPopulateGridStaSerBr_RokoviDvaZagDelegate Is Nothing) Then
            Me.onEndPopulateGridStaSerBr_RokoviDvaZagDelegate = AddressOf Me.OnEndPopulateGridStaSerBr_RokoviDvaZag
        End If
        If (Me.onPopulateGridStaSerBr_RokoviDvaZagCompletedDelegate Is Nothing) Then
            Me.onPopulateGridStaSerBr_RokoviDvaZagCompletedDelegate = AddressOf Me.OnPopulateGridStaSerBr_RokoviDvaZagCompleted
        End If
        ' Array order FirmaID, OtacZagID, ZagID is what OnBeginPopulateGridStaSerBr_RokoviDvaZag
        ' reads back.
        MyBase.InvokeAsync(Me.onBeginPopulateGridStaSerBr_RokoviDvaZagDelegate, New Object() {FirmaID, OtacZagID, ZagID}, Me.onEndPopulateGridStaSerBr_RokoviDvaZagDelegate, Me.onPopulateGridStaSerBr_RokoviDvaZagCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function LoadSta(ByVal request As RobnoRequest) As RobnoResponse Implements ICloudRM.LoadSta
        ' LoadSta takes a RobnoRequest, whose Niz string and Short xTip replace the integer header
        ' IDs used by the grid queries.
        Return MyBase.Channel.LoadSta(request)
    End Function
    
    '''<remarks/>
    Public Function LoadSta(ByVal FirmaID As String, ByVal Niz As String, ByVal xTip As Short, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As Data.DataTable
        ' Copies FirmaID, Niz and xTip into the request; BeginLoadSta and the synchronous
        ' DeleteSta build the same request shape.
        Dim inValue As RobnoRequest = New RobnoRequest()
        inValue.FirmaID = FirmaID
        inValue.Niz = Niz
        inValue.xTip = xTip
        Dim retVal As RobnoResponse = CType(Me,ICloudRM).LoadSta(inValue)
        sMessage = retVal.sMessage
        Return retVal.retDS
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginLoadSta(ByVal request As RobnoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM.BeginLoadSta
        ' Starts LoadSta on the channel without waiting. The result is collected with EndLoadSta
        ' on this client.
        Return MyBase.Channel.BeginLoadSta(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginLoadSta(ByVal FirmaID As String, ByVal Niz As String, ByVal xTip As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Builds the same three-field RobnoRequest as the blocking overload.
        Dim inValue As RobnoRequest = New RobnoRequest()
        inValue.FirmaID = FirmaID
        inValue.Niz = Niz
        inValue.xTip = xTip
        Return CType(Me,ICloudRM).BeginLoadSta(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndLoadSta(ByVal result As System.IAsyncResult) As RobnoResponse Implements ICloudRM.EndLoadSta
        ' Waits for the started call if needed and returns the response or throws the service's
        ' fault.
        Return MyBase.Channel.EndLoadSta(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndLoadSta(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As Data.DataTable
        ' A Nothing response would fail here with NullReferenceException before sMessage is set.
        Dim retVal As RobnoResponse = CType(Me,ICloudRM).EndLoadSta(result)
        sMessage = retVal.sMessage
        Return retVal.retDS
    End Function
    
    ''' <summary>
    ''' LoadStaAsync stores xTip as a boxed Short at index 2, and CType unboxes it back to Short;
    ''' Niz at index 1 is read as a String.
    ''' </summary>
    Private Function OnBeginLoadSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim Niz As String = CType(inValues(1),String)
        Dim xTip As Short = CType(inValues(2),Short)
        Return Me.BeginLoadSta(FirmaID, Niz, xTip, callback, asyncState)
    End Function
    
    Private Function OnEndLoadSta(ByVal result As System.IAsyncResult) As Object()
        ' The ByRef local is replaced by EndLoadSta with the service's message.
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
        Dim retVal As DataTable = Me.EndLoadSta(result, sMessage)
        Return New Object() {sMessage, retVal}
    End Function
    
    ''' <summary>
    ''' Raises LoadStaCompleted only when a handler exists. An error from EndLoadSta arrives here
    ''' through e.Error, not as a thrown exception.
    ''' </summary>
    Private Sub OnLoadStaCompleted(ByVal state As Object)
        If (Not (Me.LoadStaCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudRM).InvokeAsyncCompletedEventArgs)
            RaiseEvent LoadStaCompleted(Me, New LoadStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LoadStaAsync(ByVal FirmaID As String, ByVal Niz As String, ByVal xTip As Short)
        ' Calls the full overload with userState Nothing.
        Me.LoadStaAsync(FirmaID, Niz, xTip, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LoadStaAsync(ByVal FirmaID As String, ByVal Niz As String, ByVal xTip As Short, ByVal userState As Object)
        ' Caches the begin, end and completed delegates for LoadSta on first use.
        If (Me.onBeginLoadStaDelegate Is Nothing) Then
            Me.onBeginLoadStaDelegate = AddressOf Me.OnBeginLoadSta
        End If
        If (Me.onEndLoadStaDelegate Is Nothing) Then
            Me.onEndLoadStaDelegate = AddressOf Me.OnEndLoadSta
        End If
        If (Me.onLoadStaCompletedDelegate Is Nothing) Then
            Me.onLoadStaCompletedDelegate = AddressOf Me.OnLoadStaCompleted
        End If
        ' {FirmaID, Niz, xTip} must stay in the order OnBeginLoadSta reads: a String at 0, a
        ' String at 1 and a Short at 2.
        MyBase.InvokeAsync(Me.onBeginLoadStaDelegate, New Object() {FirmaID, Niz, xTip}, Me.onEndLoadStaDelegate, Me.onLoadStaCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function LoadStaDva(ByVal request As RobnoStavkeRequest3) As RobnoResponse Implements ICloudRM.LoadStaDva
        ' LoadStaDva reuses the RobnoStavkeRequest3 message with FirmaID, OtacZagID and ZagID
        ' instead of the Niz and xTip pair used by LoadSta.
        Return MyBase.Channel.LoadStaDva(request)
    End Function
    
    '''<remarks/>
    Public Function LoadStaDva(ByVal FirmaID As String, ByVal OtacZagID As Integer, ByVal ZagID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As Data.DataTable
        ' Same field assignments as BeginLoadStaDva; both must change together when the request
        ' changes.
        Dim inValue As RobnoStavkeRequest3 = New RobnoStavkeRequest3()
        inValue.FirmaID = FirmaID
        inValue.OtacZagID = OtacZagID
        inValue.ZagID = ZagID
        Dim retVal As RobnoResponse = CType(Me,ICloudRM).LoadStaDva(inValue)
        sMessage = retVal.sMessage
        Return retVal.retDS
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginLoadStaDva(ByVal request As RobnoStavkeRequest3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM.BeginLoadStaDva
        ' Non-blocking start of LoadStaDva; the IAsyncResult pairs with EndLoadStaDva on this
        ' client.
        Return MyBase.Channel.BeginLoadStaDva(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginLoadStaDva(ByVal FirmaID As String, ByVal OtacZagID As Integer, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As RobnoStavkeRequest3 = New RobnoStavkeRequest3()
        inValue.FirmaID = FirmaID
        inValue.OtacZagID = OtacZagID
        inValue.ZagID = ZagID
        Return CType(Me,ICloudRM).BeginLoadStaDva(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndLoadStaDva(ByVal result As System.IAsyncResult) As RobnoResponse Implements ICloudRM.EndLoadStaDva
        ' Returns the raw response once the call has finished, waiting if necessary; a service
        ' fault is thrown here.
        Return MyBase.Channel.EndLoadStaDva(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndLoadStaDva(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As Data.DataTable
        Dim retVal As RobnoResponse = CType(Me,ICloudRM).EndLoadStaDva(result)
        sMessage = retVal.sMessage
        Return retVal.retDS
    End Function
    
    ''' <summary>
    ''' Unpacks index 0 as FirmaID, 1 as OtacZagID and 2 as ZagID, the order LoadStaDvaAsync packs
    ''' them.
    ''' </summary>
    Private Function OnBeginLoadStaDva(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim OtacZagID As Integer = CType(inValues(1),Integer)
        Dim ZagID As Integer = CType(inValues(2),Integer)
        Return Me.BeginLoadStaDva(FirmaID, OtacZagID, ZagID, callback, asyncState)
    End Function
    
    Private Function OnEndLoadStaDva(ByVal result As System.IAsyncResult) As Object()
        ' The ByRef local is overwritten by EndLoadStaDva with the service's message.
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
        Dim retVal As DataTable = Me.EndLoadStaDva(result, sMessage)
        Return New Object() {sMessage, retVal}
    End Function
    
    ''' <summary>
    ''' Runs through InvokeAsync after the End step; the event is raised only when subscribed.
    ''' </summary>
    Private Sub OnLoadStaDvaCompleted(ByVal state As Object)
        If (Not (Me.LoadStaDvaCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudRM).InvokeAsyncCompletedEventArgs)
            RaiseEvent LoadStaDvaCompleted(Me, New LoadStaDvaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LoadStaDvaAsync(ByVal FirmaID As String, ByVal OtacZagID As Integer, ByVal ZagID As Integer)
        Me.LoadStaDvaAsync(FirmaID, OtacZagID, ZagID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LoadStaDvaAsync(ByVal FirmaID As String, ByVal OtacZagID As Integer, ByVal ZagID As Integer, ByVal userState As Object)
        ' Creates the three LoadStaDva delegates once and reuses them on later calls.
        If (Me.onBeginLoadStaDvaDelegate Is Nothing) Then
            Me.onBeginLoadStaDvaDelegate = AddressOf Me.OnBeginLoadStaDva
        End If
        If (Me.onEndLoadStaDvaDelegate Is Nothing) Then
            Me.onEndLoadStaDvaDelegate = AddressOf Me.OnEndLoadStaDva
        End If
        If (Me.onLoadStaDvaCompletedDelegate Is Nothing) Then
            Me.onLoadStaDvaCompletedDelegate = AddressOf Me.OnLoadStaDvaCompleted
        End If
        ' For arguments "F1", 7, 12 the array is {"F1", 7, 12}, which OnBeginLoadStaDva turns back
        ' into FirmaID, OtacZagID and ZagID.
        MyBase.InvokeAsync(Me.onBeginLoadStaDvaDelegate, New Object() {FirmaID, OtacZagID, ZagID}, Me.onEndLoadStaDvaDelegate, Me.onLoadStaDvaCompletedDelegate, userState)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function DeleteSta(ByVal request As RobnoRequest) As DeleteStaResponse Implements ICloudRM.DeleteSta
        ' DeleteSta uses the same RobnoRequest as LoadSta but returns a DeleteStaResponse rather
        ' than a RobnoResponse.
        Return MyBase.Channel.DeleteSta(request)
    End Function
    
    '''<remarks/>
    Public Sub DeleteSta(ByVal FirmaID As String, ByVal Niz As String, ByVal xTip As Short)
        ' The request is built like LoadSta's, from FirmaID, Niz and xTip.
        Dim inValue As RobnoRequest = New RobnoRequest()
        inValue.FirmaID = FirmaID
        inValue.Niz = Niz
        inValue.xTip = xTip
        ' The DeleteStaResponse is discarded, so a caller learns of failure only through an
        ' exception thrown by this call.
        CType(Me,ICloudRM).DeleteSta(inValue)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginDeleteSta(ByVal request As RobnoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM.BeginDeleteSta
        ' Starts the delete on the channel; the result has to be collected with EndDeleteSta on
        ' this client.
        Return MyBase.Channel.BeginDeleteSta(request, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDeleteSta(ByVal FirmaID As String, ByVal Niz As String, ByVal xTip As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Builds the same three-field RobnoRequest as the synchronous DeleteSta.
        Dim inValue As RobnoRequest = New RobnoRequest()
        inValue.FirmaID = FirmaID
        inValue.Niz = Niz
        inValue.xTip = xTip
        Return CType(Me,ICloudRM).BeginDeleteSta(inValue, callback, asyncState)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CloudRM_ICloudRM_EndDeleteSta(ByVal result As System.IAsyncResult) As DeleteStaResponse Implements ICloudRM.EndDeleteSta
        ' Named differently from the public EndDeleteSta because both take a single IAsyncResult,
        ' and Visual Basic cannot overload methods that differ only in return type.
        Return MyBase.Channel.EndDeleteSta(result)
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Sub EndDeleteSta(ByVal result As System.IAsyncResult)
        ' Completes the call through the interface and discards the DeleteStaResponse; a fault
        ' from the delete is still thrown to the caller here.
        CType(Me,ICloudRM).EndDeleteSta(result)
    End Sub
    
End Class
End Namespace
