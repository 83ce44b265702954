' Forwards each remote operation on the service contract to the WCF channel held by ClientBase,
' offering up to three calling styles per operation: a blocking call, a Begin/End pair built on
' IAsyncResult, and an event-based Async method. The event-based path runs through
' ClientBase.InvokeAsync. The Async method packs its arguments into an object array, and OnBegin
' unpacks them by position and calls Begin. OnEnd then calls End and packs the returned message
' and result into an array, which OnCompleted wraps in the operation's event arguments before
' raising the event. Array positions must agree across all of these steps, so a signature change
' must be made everywhere at once.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SolreRel
    
    Partial Public Class SolreRelClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel)
        Implements LineWin.SolreRel.ISolreRel
        
        ''' <summary>
        ''' Completes a save started through the matching Begin call and must receive the exact
        ''' IAsyncResult that Begin returned. The service's message comes back through ByRef
        ''' sMessage, and the Integer return is passed on unchanged. Marked Advanced so editors hide
        ''' it by default, which points callers to the blocking or event-based forms.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKreditiSifrarnik_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.SolreRel.ISolreRel.EndKreditiSifrarnik_Snimi
            ' Channel is the proxy ClientBase built for the contract. Faults and communication
            ' errors for the started call surface here, when End runs, rather than at Begin.
            Return MyBase.Channel.EndKreditiSifrarnik_Snimi(sMessage,result)
        End Function
        
        ''' <summary>
        ''' InvokeAsync calls this with the array built in KreditiSifrarnik_SnimiAsync, so indexes 0
        ''' to 3 must match that array's order: FirmaID, xDS, isNew, sMessage. The callback and
        ''' asyncState come from the base class and are passed through unchanged so it can later run
        ''' OnEnd and the completed handler.
        ''' </summary>
        Private Function OnBeginKreditiSifrarnik_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xDS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Dim isNew As Boolean = CType(inValues(2),Boolean)
            ' This local carries only the value sent with the request. Whatever the service
            ' returns for the message is read back in OnEndKreditiSifrarnik_Snimi, not here.
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginKreditiSifrarnik_Snimi(FirmaID, xDS, isNew, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The base class calls this once the remote call has finished. The returned array becomes
        ''' e.Results in the completed handler, with the service's message at index 0 and the
        ''' Integer result at index 1. If End throws, the base class catches the exception and
        ''' delivers it as e.Error instead.
        ''' </summary>
        Private Function OnEndKreditiSifrarnik_Snimi(ByVal result As System.IAsyncResult) As Object()
            ' Only seeds the local so it can be passed ByRef; the End call below replaces it with
            ' the message the service returned.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As Integer = Me.EndKreditiSifrarnik_Snimi(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' The base class runs this after OnEnd. It posts the call through the synchronization
        ''' context captured when InvokeAsync started, so handlers attached from a UI thread run on
        ''' that thread.
        ''' </summary>
        Private Sub OnKreditiSifrarnik_SnimiCompleted(ByVal state As Object)
            ' KreditiSifrarnik_SnimiCompletedEvent is the hidden backing field VB generates for
            ' the event, and it is Nothing while no handler is attached. In that case the result
            ' and any error are dropped, and nothing is raised.
            If (Not (Me.KreditiSifrarnik_SnimiCompletedEvent) Is Nothing) Then
                ' state is the InvokeAsyncCompletedEventArgs the base class built from OnEnd's
                ' array, the error and the userState. The cast depends on this Sub being reached
                ' through InvokeAsync.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the operation-specific
                ' args type, which exposes them to handlers. The userState given to the Async call
                ' comes back here, so overlapping calls can be told apart.
                RaiseEvent KreditiSifrarnik_SnimiCompleted(Me, New KreditiSifrarnik_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the save without a userState. Because sMessage is ByVal, the service's reply
        ''' message can only be reached through the completed event, never through this argument.
        ''' </summary>
        Public Sub KreditiSifrarnik_SnimiAsync(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal sMessage As String)
            Me.KreditiSifrarnik_SnimiAsync(FirmaID, xDS, isNew, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once, and the outcome arrives later in the KreditiSifrarnik_SnimiCompleted
        ''' event. userState is handed back unchanged as e.UserState.
        ''' </summary>
        Public Sub KreditiSifrarnik_SnimiAsync(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal sMessage As String, ByVal userState As Object)
            ' The three delegates are created on first use and cached in fields, so later calls on
            ' the same client reuse the same instances instead of allocating new ones.
            If (Me.onBeginKreditiSifrarnik_SnimiDelegate Is Nothing) Then
                Me.onBeginKreditiSifrarnik_SnimiDelegate = AddressOf Me.OnBeginKreditiSifrarnik_Snimi
            End If
            If (Me.onEndKreditiSifrarnik_SnimiDelegate Is Nothing) Then
                Me.onEndKreditiSifrarnik_SnimiDelegate = AddressOf Me.OnEndKreditiSifrarnik_Snimi
            End If
            If (Me.onKreditiSifrarnik_SnimiCompletedDelegate Is Nothing) Then
                Me.onKreditiSifrarnik_SnimiCompletedDelegate = AddressOf Me.OnKreditiSifrarnik_SnimiCompleted
            End If
            ' The array order here (FirmaID, xDS, isNew, sMessage) is the order
            ' OnBeginKreditiSifrarnik_Snimi reads by index. Reordering one side without the other
            ' either fails a CType cast at run time or passes wrong values. For example, a Boolean
            ' placed where a String is read becomes the text "True".
            MyBase.InvokeAsync(Me.onBeginKreditiSifrarnik_SnimiDelegate, New Object() {FirmaID, xDS, isNew, sMessage}, Me.onEndKreditiSifrarnik_SnimiDelegate, Me.onKreditiSifrarnik_SnimiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking delete that waits for the service and returns its String reply as is. There is
        ''' no ByRef message here, so the returned string is the only feedback.
        ''' </summary>
        Public Function KreditiSifrarnik_Brisi(ByVal FirmaID As String, ByVal iID As Integer) As String Implements LineWin.SolreRel.ISolreRel.KreditiSifrarnik_Brisi
            Return MyBase.Channel.KreditiSifrarnik_Brisi(FirmaID, iID)
        End Function
        
        ''' <summary>
        ''' Starts the delete without blocking; callback runs when the reply is ready.
        ''' EndKreditiSifrarnik_Brisi must then be called with the returned IAsyncResult to obtain
        ''' the String or the exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKreditiSifrarnik_Brisi(ByVal FirmaID As String, ByVal iID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginKreditiSifrarnik_Brisi
            Return MyBase.Channel.BeginKreditiSifrarnik_Brisi(FirmaID, iID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKreditiSifrarnik_Brisi(ByVal result As System.IAsyncResult) As String Implements LineWin.SolreRel.ISolreRel.EndKreditiSifrarnik_Brisi
            Return MyBase.Channel.EndKreditiSifrarnik_Brisi(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the two-element array from KreditiSifrarnik_BrisiAsync: FirmaID at index 0 and
        ''' the boxed Integer iID at index 1.
        ''' </summary>
        Private Function OnBeginKreditiSifrarnik_Brisi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim iID As Integer = CType(inValues(1),Integer)
            Return Me.BeginKreditiSifrarnik_Brisi(FirmaID, iID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' With no ByRef argument, the result array has a single element, the service's String at
        ''' index 0. In the save and load operations, by contrast, the message comes first and the
        ''' result second.
        ''' </summary>
        Private Function OnEndKreditiSifrarnik_Brisi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndKreditiSifrarnik_Brisi(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnKreditiSifrarnik_BrisiCompleted(ByVal state As Object)
            ' Without a handler attached to KreditiSifrarnik_BrisiCompleted, the delete's reply
            ' and any error are discarded.
            If (Not (Me.KreditiSifrarnik_BrisiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent KreditiSifrarnik_BrisiCompleted(Me, New KreditiSifrarnik_BrisiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so handlers cannot tell its calls
        ''' apart by e.UserState.
        ''' </summary>
        Public Sub KreditiSifrarnik_BrisiAsync(ByVal FirmaID As String, ByVal iID As Integer)
            Me.KreditiSifrarnik_BrisiAsync(FirmaID, iID, Nothing)
        End Sub
        
        Public Sub KreditiSifrarnik_BrisiAsync(ByVal FirmaID As String, ByVal iID As Integer, ByVal userState As Object)
            ' Same lazy, per-client delegate caching as the save path, using the fields for this
            ' operation.
            If (Me.onBeginKreditiSifrarnik_BrisiDelegate Is Nothing) Then
                Me.onBeginKreditiSifrarnik_BrisiDelegate = AddressOf Me.OnBeginKreditiSifrarnik_Brisi
            End If
            If (Me.onEndKreditiSifrarnik_BrisiDelegate Is Nothing) Then
                Me.onEndKreditiSifrarnik_BrisiDelegate = AddressOf Me.OnEndKreditiSifrarnik_Brisi
            End If
            If (Me.onKreditiSifrarnik_BrisiCompletedDelegate Is Nothing) Then
                Me.onKreditiSifrarnik_BrisiCompletedDelegate = AddressOf Me.OnKreditiSifrarnik_BrisiCompleted
            End If
            ' Two-element input array, read back by position in OnBeginKreditiSifrarnik_Brisi.
            MyBase.InvokeAsync(Me.onBeginKreditiSifrarnik_BrisiDelegate, New Object() {FirmaID, iID}, Me.onEndKreditiSifrarnik_BrisiDelegate, Me.onKreditiSifrarnik_BrisiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking fetch of a DataSet for FirmaID, with Filter sent as a Short whose meaning is
        ''' decided by the service. Any message the service returns lands in sMessage, so the caller
        ''' must pass a variable rather than a literal.
        ''' </summary>
        Public Function PopulateGridZag(ByVal FirmaID As String, ByVal Filter As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.PopulateGridZag
            Return MyBase.Channel.PopulateGridZag(FirmaID, Filter, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the fetch; the DataSet and the returned message are both read later through
        ''' EndPopulateGridZag using the IAsyncResult returned here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridZag(ByVal FirmaID As String, ByVal Filter As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginPopulateGridZag
            Return MyBase.Channel.BeginPopulateGridZag(FirmaID, Filter, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet and writes the service's message into sMessage. It must be called
        ''' once for the IAsyncResult from BeginPopulateGridZag.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridZag(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndPopulateGridZag
            Return MyBase.Channel.EndPopulateGridZag(sMessage,result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID, Filter and sMessage at indexes 0, 1 and 2. The Short cast unboxes the
        ''' Short placed there by PopulateGridZagAsync.
        ''' </summary>
        Private Function OnBeginPopulateGridZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Filter As Short = CType(inValues(1),Short)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginPopulateGridZag(FirmaID, Filter, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Result layout matches the save operations, with the message at index 0 and the DataSet
        ''' at index 1. A failed call produces no DataSet and surfaces through e.Error.
        ''' </summary>
        Private Function OnEndPopulateGridZag(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndPopulateGridZag(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnPopulateGridZagCompleted(ByVal state As Object)
            ' The PopulateGridZagCompletedEvent backing field is Nothing until a handler is added,
            ' and in that case the fetched DataSet is simply dropped.
            If (Not (Me.PopulateGridZagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridZagCompleted(Me, New PopulateGridZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sMessage is passed ByVal here. The service's reply message reaches handlers only as the
        ''' first entry of the completed event's results.
        ''' </summary>
        Public Sub PopulateGridZagAsync(ByVal FirmaID As String, ByVal Filter As Short, ByVal sMessage As String)
            Me.PopulateGridZagAsync(FirmaID, Filter, sMessage, Nothing)
        End Sub
        
        Public Sub PopulateGridZagAsync(ByVal FirmaID As String, ByVal Filter As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPopulateGridZagDelegate Is Nothing) Then
                Me.onBeginPopulateGridZagDelegate = AddressOf Me.OnBeginPopulateGridZag
            End If
            If (Me.onEndPopulateGridZagDelegate Is Nothing) Then
                Me.onEndPopulateGridZagDelegate = AddressOf Me.OnEndPopulateGridZag
            End If
            If (Me.onPopulateGridZagCompletedDelegate Is Nothing) Then
                Me.onPopulateGridZagCompletedDelegate = AddressOf Me.OnPopulateGridZagCompleted
            End If
            ' Input order (FirmaID, Filter, sMessage) must match the indexes read in
            ' OnBeginPopulateGridZag.
            MyBase.InvokeAsync(Me.onBeginPopulateGridZagDelegate, New Object() {FirmaID, Filter, sMessage}, Me.onEndPopulateGridZagDelegate, Me.onPopulateGridZagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking fetch of a DataSet for the given FirmaID and ZagID, with the service's message
        ''' returned through ByRef sMessage.
        ''' </summary>
        Public Function PopulateGridSta(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.PopulateGridSta
            Return MyBase.Channel.PopulateGridSta(FirmaID, ZagID, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the fetch for ZagID. Call EndPopulateGridSta with the returned IAsyncResult to
        ''' get the DataSet and the message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridSta(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginPopulateGridSta
            Return MyBase.Channel.BeginPopulateGridSta(FirmaID, ZagID, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridSta(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndPopulateGridSta
            Return MyBase.Channel.EndPopulateGridSta(sMessage,result)
        End Function
        
        ''' <summary>
        ''' Unpacks FirmaID, ZagID and sMessage by position from the array built in
        ''' PopulateGridStaAsync.
        ''' </summary>
        Private Function OnBeginPopulateGridSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginPopulateGridSta(FirmaID, ZagID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the returned message at index 0 and the DataSet at index 1 for the completed
        ''' handler.
        ''' </summary>
        Private Function OnEndPopulateGridSta(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndPopulateGridSta(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnPopulateGridStaCompleted(ByVal state As Object)
            ' The event is raised only when at least one handler is attached to
            ' PopulateGridStaCompleted.
            If (Not (Me.PopulateGridStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridStaCompleted(Me, New PopulateGridStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub PopulateGridStaAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal sMessage As String)
            Me.PopulateGridStaAsync(FirmaID, ZagID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on first use, then hands the request to InvokeAsync, which
        ''' returns before the service replies.
        ''' </summary>
        Public Sub PopulateGridStaAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPopulateGridStaDelegate Is Nothing) Then
                Me.onBeginPopulateGridStaDelegate = AddressOf Me.OnBeginPopulateGridSta
            End If
            If (Me.onEndPopulateGridStaDelegate Is Nothing) Then
                Me.onEndPopulateGridStaDelegate = AddressOf Me.OnEndPopulateGridSta
            End If
            If (Me.onPopulateGridStaCompletedDelegate Is Nothing) Then
                Me.onPopulateGridStaCompletedDelegate = AddressOf Me.OnPopulateGridStaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPopulateGridStaDelegate, New Object() {FirmaID, ZagID, sMessage}, Me.onEndPopulateGridStaDelegate, Me.onPopulateGridStaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' This operation has no ByRef message, so the blocking call returns only the DataSet, and
        ''' failures surface only as exceptions.
        ''' </summary>
        Public Function PopulateGridRadnikaZaVracanje(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Entitet As Short) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.PopulateGridRadnikaZaVracanje
            Return MyBase.Channel.PopulateGridRadnikaZaVracanje(FirmaID, ZagID, Entitet)
        End Function
        
        ''' <summary>
        ''' Starts the fetch; EndPopulateGridRadnikaZaVracanje returns the DataSet or rethrows the
        ''' failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridRadnikaZaVracanje(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Entitet As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginPopulateGridRadnikaZaVracanje
            Return MyBase.Channel.BeginPopulateGridRadnikaZaVracanje(FirmaID, ZagID, Entitet, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridRadnikaZaVracanje(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndPopulateGridRadnikaZaVracanje
            Return MyBase.Channel.EndPopulateGridRadnikaZaVracanje(result)
        End Function
        
        ''' <summary>
        ''' Index 2 must hold the boxed Short Entitet, following the order of the array built in
        ''' PopulateGridRadnikaZaVracanjeAsync.
        ''' </summary>
        Private Function OnBeginPopulateGridRadnikaZaVracanje(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Entitet As Short = CType(inValues(2),Short)
            Return Me.BeginPopulateGridRadnikaZaVracanje(FirmaID, ZagID, Entitet, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One-element result array with the DataSet at index 0, since this operation returns no
        ''' message.
        ''' </summary>
        Private Function OnEndPopulateGridRadnikaZaVracanje(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPopulateGridRadnikaZaVracanje(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnPopulateGridRadnikaZaVracanjeCompleted(ByVal state As Object)
            ' Without a handler on PopulateGridRadnikaZaVracanjeCompleted, the result is
            ' discarded.
            If (Not (Me.PopulateGridRadnikaZaVracanjeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridRadnikaZaVracanjeCompleted(Me, New PopulateGridRadnikaZaVracanjeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub PopulateGridRadnikaZaVracanjeAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Entitet As Short)
            Me.PopulateGridRadnikaZaVracanjeAsync(FirmaID, ZagID, Entitet, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is returned unchanged as e.UserState in
        ''' PopulateGridRadnikaZaVracanjeCompleted.
        ''' </summary>
        Public Sub PopulateGridRadnikaZaVracanjeAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Entitet As Short, ByVal userState As Object)
            If (Me.onBeginPopulateGridRadnikaZaVracanjeDelegate Is Nothing) Then
                Me.onBeginPopulateGridRadnikaZaVracanjeDelegate = AddressOf Me.OnBeginPopulateGridRadnikaZaVracanje
            End If
            If (Me.onEndPopulateGridRadnikaZaVracanjeDelegate Is Nothing) Then
                Me.onEndPopulateGridRadnikaZaVracanjeDelegate = AddressOf Me.OnEndPopulateGridRadnikaZaVracanje
            End If
            If (Me.onPopulateGridRadnikaZaVracanjeCompletedDelegate Is Nothing) Then
                Me.onPopulateGridRadnikaZaVracanjeCompletedDelegate = AddressOf Me.OnPopulateGridRadnikaZaVracanjeCompleted
            End If
            ' Three-element input array (FirmaID, ZagID, Entitet), read back by index in
            ' OnBeginPopulateGridRadnikaZaVracanje.
            MyBase.InvokeAsync(Me.onBeginPopulateGridRadnikaZaVracanjeDelegate, New Object() {FirmaID, ZagID, Entitet}, Me.onEndPopulateGridRadnikaZaVracanjeDelegate, Me.onPopulateGridRadnikaZaVracanjeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking load of a DataSet for FirmaID and ZagID. The service's message is written into
        ''' sMessage.
        ''' </summary>
        Public Function LoadZag(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.LoadZag
            Return MyBase.Channel.LoadZag(FirmaID, ZagID, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the load. EndLoadZag delivers the DataSet and the returned message for the
        ''' IAsyncResult given here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLoadZag(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginLoadZag
            Return MyBase.Channel.BeginLoadZag(FirmaID, ZagID, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLoadZag(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndLoadZag
            Return MyBase.Channel.EndLoadZag(sMessage,result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID, ZagID and sMessage at indexes 0, 1 and 2, matching the array from
        ''' LoadZagAsync.
        ''' </summary>
        Private Function OnBeginLoadZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginLoadZag(FirmaID, ZagID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Message first, DataSet second, which is the layout the completed handler passes on as
        ''' e.Results.
        ''' </summary>
        Private Function OnEndLoadZag(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndLoadZag(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnLoadZagCompleted(ByVal state As Object)
            ' The LoadZagCompletedEvent backing field is Nothing when no handler is attached, and
            ' then nothing is raised.
            If (Not (Me.LoadZagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent LoadZagCompleted(Me, New LoadZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState. The reply message is available only through the completed
        ''' event.
        ''' </summary>
        Public Sub LoadZagAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal sMessage As String)
            Me.LoadZagAsync(FirmaID, ZagID, sMessage, Nothing)
        End Sub
        
        Public Sub LoadZagAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginLoadZagDelegate Is Nothing) Then
                Me.onBeginLoadZagDelegate = AddressOf Me.OnBeginLoadZag
            End If
            If (Me.onEndLoadZagDelegate Is Nothing) Then
                Me.onEndLoadZagDelegate = AddressOf Me.OnEndLoadZag
            End If
            If (Me.onLoadZagCompletedDelegate Is Nothing) Then
                Me.onLoadZagCompletedDelegate = AddressOf Me.OnLoadZagCompleted
            End If
            ' Input order must match OnBeginLoadZag index for index.
            MyBase.InvokeAsync(Me.onBeginLoadZagDelegate, New Object() {FirmaID, ZagID, sMessage}, Me.onEndLoadZagDelegate, Me.onLoadZagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking load of a DataSet for FirmaID and StaID, with the service's message returned
        ''' through ByRef sMessage.
        ''' </summary>
        Public Function LoadSta(ByVal FirmaID As String, ByVal StaID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.LoadSta
            Return MyBase.Channel.LoadSta(FirmaID, StaID, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the load; pair it with EndLoadSta using the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLoadSta(ByVal FirmaID As String, ByVal StaID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginLoadSta
            Return MyBase.Channel.BeginLoadSta(FirmaID, StaID, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLoadSta(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndLoadSta
            Return MyBase.Channel.EndLoadSta(sMessage,result)
        End Function
        
        ''' <summary>
        ''' StaID is read from index 1 as an Integer, matching the boxed Integer placed there by
        ''' LoadStaAsync.
        ''' </summary>
        Private Function OnBeginLoadSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim StaID As Integer = CType(inValues(1),Integer)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginLoadSta(FirmaID, StaID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the message at index 0 and the DataSet at index 1 for LoadStaCompleted handlers.
        ''' </summary>
        Private Function OnEndLoadSta(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndLoadSta(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnLoadStaCompleted(ByVal state As Object)
            If (Not (Me.LoadStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent LoadStaCompleted(Me, New LoadStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub LoadStaAsync(ByVal FirmaID As String, ByVal StaID As Integer, ByVal sMessage As String)
            Me.LoadStaAsync(FirmaID, StaID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate caching as the other operations, followed by a non-blocking
        ''' InvokeAsync.
        ''' </summary>
        Public Sub LoadStaAsync(ByVal FirmaID As String, ByVal StaID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginLoadStaDelegate Is Nothing) Then
                Me.onBeginLoadStaDelegate = AddressOf Me.OnBeginLoadSta
            End If
            If (Me.onEndLoadStaDelegate Is Nothing) Then
                Me.onEndLoadStaDelegate = AddressOf Me.OnEndLoadSta
            End If
            If (Me.onLoadStaCompletedDelegate Is Nothing) Then
                Me.onLoadStaCompletedDelegate = AddressOf Me.OnLoadStaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginLoadStaDelegate, New Object() {FirmaID, StaID, sMessage}, Me.onEndLoadStaDelegate, Me.onLoadStaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking save with the most inputs. The three Booleans and Godina_NoviObracun are
        ''' forwarded unchanged, and only the service acts on them. Both the Integer return and
        ''' sMessage come from the service.
        ''' </summary>
        Public Function SnimiObracun(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal bPuniPreracun As Boolean, ByVal bSnimiSamoZaglavlje As Boolean, ByVal Godina_NoviObracun As Short, ByRef sMessage As String) As Integer Implements LineWin.SolreRel.ISolreRel.SnimiObracun
            Return MyBase.Channel.SnimiObracun(FirmaID, xDS, isNew, bPuniPreracun, bSnimiSamoZaglavlje, Godina_NoviObracun, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the save. EndSnimiObracun later yields the Integer result and the returned
        ''' message for this IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimiObracun(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal bPuniPreracun As Boolean, ByVal bSnimiSamoZaglavlje As Boolean, ByVal Godina_NoviObracun As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginSnimiObracun
            Return MyBase.Channel.BeginSnimiObracun(FirmaID, xDS, isNew, bPuniPreracun, bSnimiSamoZaglavlje, Godina_NoviObracun, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the save, writes the service's message into sMessage and returns the Integer
        ''' result. Faults raised by the service are rethrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimiObracun(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.SolreRel.ISolreRel.EndSnimiObracun
            Return MyBase.Channel.EndSnimiObracun(sMessage,result)
        End Function
        
        ''' <summary>
        ''' Unpacks a seven-element array by position, from FirmaID at index 0 to sMessage at index
        ''' 6. isNew, bPuniPreracun and bSnimiSamoZaglavlje sit at indexes 2, 3 and 4 and share one
        ''' type. Swapping any two of them passes every cast and silently sends the wrong flags.
        ''' </summary>
        Private Function OnBeginSnimiObracun(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xDS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Dim isNew As Boolean = CType(inValues(2),Boolean)
            Dim bPuniPreracun As Boolean = CType(inValues(3),Boolean)
            Dim bSnimiSamoZaglavlje As Boolean = CType(inValues(4),Boolean)
            ' Godina_NoviObracun was boxed as a Short by SnimiObracunAsync, so this cast is a
            ' plain unboxing.
            Dim Godina_NoviObracun As Short = CType(inValues(5),Short)
            Dim sMessage As String = CType(inValues(6),String)
            Return Me.BeginSnimiObracun(FirmaID, xDS, isNew, bPuniPreracun, bSnimiSamoZaglavlje, Godina_NoviObracun, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the message at index 0 and the Integer result at index 1, the same layout as the
        ''' other save operation.
        ''' </summary>
        Private Function OnEndSnimiObracun(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As Integer = Me.EndSnimiObracun(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnSnimiObracunCompleted(ByVal state As Object)
            ' Without a SnimiObracunCompleted handler, the save still runs on the service, but its
            ' result and any error are not reported.
            If (Not (Me.SnimiObracunCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent SnimiObracunCompleted(Me, New SnimiObracunCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that passes Nothing as userState. All seven inputs are forwarded unchanged.
        ''' </summary>
        Public Sub SnimiObracunAsync(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal bPuniPreracun As Boolean, ByVal bSnimiSamoZaglavlje As Boolean, ByVal Godina_NoviObracun As Short, ByVal sMessage As String)
            Me.SnimiObracunAsync(FirmaID, xDS, isNew, bPuniPreracun, bSnimiSamoZaglavlje, Godina_NoviObracun, sMessage, Nothing)
        End Sub
        
        Public Sub SnimiObracunAsync(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal bPuniPreracun As Boolean, ByVal bSnimiSamoZaglavlje As Boolean, ByVal Godina_NoviObracun As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginSnimiObracunDelegate Is Nothing) Then
                Me.onBeginSnimiObracunDelegate = AddressOf Me.OnBeginSnimiObracun
            End If
            If (Me.onEndSnimiObracunDelegate Is Nothing) Then
                Me.onEndSnimiObracunDelegate = AddressOf Me.OnEndSnimiObracun
            End If
            If (Me.onSnimiObracunCompletedDelegate Is Nothing) Then
                Me.onSnimiObracunCompletedDelegate = AddressOf Me.OnSnimiObracunCompleted
            End If
            ' This array must match OnBeginSnimiObracun index for index, especially for the three
            ' Booleans, where a mismatch raises no error.
            MyBase.InvokeAsync(Me.onBeginSnimiObracunDelegate, New Object() {FirmaID, xDS, isNew, bPuniPreracun, bSnimiSamoZaglavlje, Godina_NoviObracun, sMessage}, Me.onEndSnimiObracunDelegate, Me.onSnimiObracunCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends ProsljedjenaOsnovica as Decimal and ObrJed as String for the
        ''' given ZagID, then returns the service's String reply unchanged.
        ''' </summary>
        Public Function TekstilniPreracun(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal ProsljedjenaOsnovica As Decimal, ByVal ObrJed As String) As String Implements LineWin.SolreRel.ISolreRel.TekstilniPreracun
            Return MyBase.Channel.TekstilniPreracun(FirmaID, ZagID, ProsljedjenaOsnovica, ObrJed)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking; callback runs when the reply is ready.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginTekstilniPreracun(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal ProsljedjenaOsnovica As Decimal, ByVal ObrJed As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginTekstilniPreracun
            Return MyBase.Channel.BeginTekstilniPreracun(FirmaID, ZagID, ProsljedjenaOsnovica, ObrJed, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String reply for the IAsyncResult from BeginTekstilniPreracun, or rethrows
        ''' the service's failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndTekstilniPreracun(ByVal result As System.IAsyncResult) As String Implements LineWin.SolreRel.ISolreRel.EndTekstilniPreracun
            Return MyBase.Channel.EndTekstilniPreracun(result)
        End Function
    End Class
End Namespace
