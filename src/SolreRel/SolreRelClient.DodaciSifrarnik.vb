' Exposes a group of remote operations through a WCF client proxy, offering each as a blocking
' call, as a Begin/End pair and, for most of them, as an event-based asynchronous call that ends
' in a Completed event. The blocking and Begin/End members pass their arguments straight to
' MyBase.Channel and return whatever the channel returns. In the event-based path, the caller's
' arguments are packed into an Object array and handed to ClientBase.InvokeAsync. InvokeAsync
' passes that array to a private OnBegin helper, which unpacks it by position and starts the Begin
' call. When the channel finishes, a private OnEnd helper calls End and packs the outputs into a
' new array, and an On…Completed helper wraps that array in typed event args and raises the event.
' Each operation's three helper delegates are created on first use and cached in instance fields
' that later calls reuse.
Option Strict On
Option Explicit On


Namespace SolreRel
    
    Partial Public Class SolreRelClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel)
        Implements LineWin.SolreRel.ISolreRel
        
        ''' <summary>
        ''' Starts the lookup operation without blocking. FirmaID travels as the only element of the
        ''' argument array, so the begin helper this method registers must read it from index 0. The
        ''' outcome is reported through the cached completed delegate, together with userState.
        ''' </summary>
        Public Overloads Sub OsnoviceDodaciSifrarnik_PopulateLookupAsync(ByVal FirmaID As String, ByVal userState As Object)
            ' Each delegate field is assigned only while it is still Nothing, so repeated calls
            ' reuse one delegate instead of allocating three per call. No lock is taken, so
            ' concurrent first calls may each assign one, but every such delegate points at the
            ' same method.
            If (Me.onBeginOsnoviceDodaciSifrarnik_PopulateLookupDelegate Is Nothing) Then
                Me.onBeginOsnoviceDodaciSifrarnik_PopulateLookupDelegate = AddressOf Me.OnBeginOsnoviceDodaciSifrarnik_PopulateLookup
            End If
            If (Me.onEndOsnoviceDodaciSifrarnik_PopulateLookupDelegate Is Nothing) Then
                Me.onEndOsnoviceDodaciSifrarnik_PopulateLookupDelegate = AddressOf Me.OnEndOsnoviceDodaciSifrarnik_PopulateLookup
            End If
            If (Me.onOsnoviceDodaciSifrarnik_PopulateLookupCompletedDelegate Is Nothing) Then
                Me.onOsnoviceDodaciSifrarnik_PopulateLookupCompletedDelegate = AddressOf Me.OnOsnoviceDodaciSifrarnik_PopulateLookupCompleted
            End If
            ' InvokeAsync runs the begin delegate with the packed arguments, calls the end
            ' delegate when the channel finishes, and passes the outcome to the completed
            ' delegate. userState comes back unchanged as e.UserState, which lets a caller tell
            ' overlapping requests apart.
            MyBase.InvokeAsync(Me.onBeginOsnoviceDodaciSifrarnik_PopulateLookupDelegate, New Object() {FirmaID}, Me.onEndOsnoviceDodaciSifrarnik_PopulateLookupDelegate, Me.onOsnoviceDodaciSifrarnik_PopulateLookupCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks until the service replies. The Integer result and the ByRef sMessage both come
        ''' from the channel call, so after it returns sMessage holds the text the reply carried.
        ''' </summary>
        Public Function OsnoviceSifrarnik_Snimi(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String) As Integer Implements ISolreRel.OsnoviceSifrarnik_Snimi
            Return MyBase.Channel.OsnoviceSifrarnik_Snimi(FirmaID, xDS, isNew, sMessage)
        End Function
        
        ''' <summary>
        ''' Advanced browsability hides this Begin/End pair from default IntelliSense lists, which
        ''' points callers toward the blocking or event-based forms. The members can still be called
        ''' normally.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginOsnoviceSifrarnik_Snimi(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginOsnoviceSifrarnik_Snimi
            Return MyBase.Channel.BeginOsnoviceSifrarnik_Snimi(FirmaID, xDS, isNew, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndOsnoviceSifrarnik_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.SolreRel.ISolreRel.EndOsnoviceSifrarnik_Snimi
            Return MyBase.Channel.EndOsnoviceSifrarnik_Snimi(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Adapter with the shape InvokeAsync expects; it turns the untyped argument array back
        ''' into typed parameters. Its index order must match the array built in
        ''' OsnoviceSifrarnik_SnimiAsync: {FirmaID, xDS, isNew, sMessage} maps index 0 to FirmaID, 1
        ''' to xDS, 2 to isNew and 3 to sMessage. Reordering either side silently feeds values into
        ''' the wrong parameters.
        ''' </summary>
        Private Function OnBeginOsnoviceSifrarnik_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xDS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Dim isNew As Boolean = CType(inValues(2),Boolean)
            ' sMessage goes out with the request as an input. The reply's message comes back
            ' through the End call, not through this local.
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginOsnoviceSifrarnik_Snimi(FirmaID, xDS, isNew, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the reply and returns it as an array whose order is fixed: index 0 is the
        ''' returned sMessage and index 1 is the Integer result. InvokeAsync hands this array to the
        ''' Completed path as e.Results.
        ''' </summary>
        Private Function OnEndOsnoviceSifrarnik_Snimi(ByVal result As System.IAsyncResult) As Object()
            ' This local only gives End a variable to write into through its ByRef parameter, and
            ' End replaces its starting value with the message from the reply.
            Dim sMessage As String = GetDefaultValueForInitialization(Of String)()
            Dim retVal As Integer = Me.EndOsnoviceSifrarnik_Snimi(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Runs after InvokeAsync finishes the operation. state carries the
        ''' InvokeAsyncCompletedEventArgs that hold either the OnEnd array or the error raised while
        ''' ending the call.
        ''' </summary>
        Private Sub OnOsnoviceSifrarnik_SnimiCompleted(ByVal state As Object)
            ' OsnoviceSifrarnik_SnimiCompletedEvent is the hidden backing field that VB creates
            ' for the event. It is Nothing while no handler is attached, and in that case the
            ' method returns without building event args.
            If (Not (Me.OsnoviceSifrarnik_SnimiCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync passing its own completed-args type as state.
                ' Results, Error, Cancelled and UserState are then copied unchanged into the typed
                ' args.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent OsnoviceSifrarnik_SnimiCompleted(Me, New OsnoviceSifrarnik_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so handlers receive e.UserState
        ''' as Nothing and cannot tell parallel calls of this operation apart.
        ''' </summary>
        Public Overloads Sub OsnoviceSifrarnik_SnimiAsync(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal sMessage As String)
            Me.OsnoviceSifrarnik_SnimiAsync(FirmaID, xDS, isNew, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Unlike the blocking form, this overload takes sMessage ByVal, so the caller's variable
        ''' is never updated. The service's message can be read only from the event's results after
        ''' completion.
        ''' </summary>
        Public Overloads Sub OsnoviceSifrarnik_SnimiAsync(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginOsnoviceSifrarnik_SnimiDelegate Is Nothing) Then
                Me.onBeginOsnoviceSifrarnik_SnimiDelegate = AddressOf Me.OnBeginOsnoviceSifrarnik_Snimi
            End If
            If (Me.onEndOsnoviceSifrarnik_SnimiDelegate Is Nothing) Then
                Me.onEndOsnoviceSifrarnik_SnimiDelegate = AddressOf Me.OnEndOsnoviceSifrarnik_Snimi
            End If
            If (Me.onOsnoviceSifrarnik_SnimiCompletedDelegate Is Nothing) Then
                Me.onOsnoviceSifrarnik_SnimiCompletedDelegate = AddressOf Me.OnOsnoviceSifrarnik_SnimiCompleted
            End If
            ' Arguments are boxed in the same order that OnBeginOsnoviceSifrarnik_Snimi unpacks
            ' them. isNew is boxed as a Boolean, and that helper converts it back with CType.
            MyBase.InvokeAsync(Me.onBeginOsnoviceSifrarnik_SnimiDelegate, New Object() {FirmaID, xDS, isNew, sMessage}, Me.onEndOsnoviceSifrarnik_SnimiDelegate, Me.onOsnoviceSifrarnik_SnimiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking delete request. The String the service returns is passed back unchanged, and
        ''' this operation has no sMessage output.
        ''' </summary>
        Public Function OsnoviceSifrarnik_Brisi(ByVal FirmaID As String, ByVal iID As Integer) As String Implements ISolreRel.OsnoviceSifrarnik_Brisi
            Return MyBase.Channel.OsnoviceSifrarnik_Brisi(FirmaID, iID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginOsnoviceSifrarnik_Brisi(ByVal FirmaID As String, ByVal iID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginOsnoviceSifrarnik_Brisi
            Return MyBase.Channel.BeginOsnoviceSifrarnik_Brisi(FirmaID, iID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndOsnoviceSifrarnik_Brisi(ByVal result As System.IAsyncResult) As String Implements LineWin.SolreRel.ISolreRel.EndOsnoviceSifrarnik_Brisi
            Return MyBase.Channel.EndOsnoviceSifrarnik_Brisi(result)
        End Function
        
        ''' <summary>
        ''' Unpacks {FirmaID, iID} by position. iID travels boxed as an Integer and is converted
        ''' back with CType before the Begin call.
        ''' </summary>
        Private Function OnBeginOsnoviceSifrarnik_Brisi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim iID As Integer = CType(inValues(1),Integer)
            Return Me.BeginOsnoviceSifrarnik_Brisi(FirmaID, iID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This operation has one output, so the results array holds a single element: the returned
        ''' String at index 0.
        ''' </summary>
        Private Function OnEndOsnoviceSifrarnik_Brisi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndOsnoviceSifrarnik_Brisi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Follows the same flow as the save completion. It does nothing when no handler is
        ''' subscribed, and otherwise rewraps the completed args as
        ''' OsnoviceSifrarnik_BrisiCompletedEventArgs.
        ''' </summary>
        Private Sub OnOsnoviceSifrarnik_BrisiCompleted(ByVal state As Object)
            If (Not (Me.OsnoviceSifrarnik_BrisiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent OsnoviceSifrarnik_BrisiCompleted(Me, New OsnoviceSifrarnik_BrisiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub OsnoviceSifrarnik_BrisiAsync(ByVal FirmaID As String, ByVal iID As Integer)
            Me.OsnoviceSifrarnik_BrisiAsync(FirmaID, iID, Nothing)
        End Sub
        
        ''' <summary>
        ''' For example, OsnoviceSifrarnik_BrisiAsync("F1", 7, token) builds {"F1", 7}. OnBegin
        ''' reads "F1" from index 0 and 7 from index 1, and token comes back to the handler as
        ''' e.UserState.
        ''' </summary>
        Public Overloads Sub OsnoviceSifrarnik_BrisiAsync(ByVal FirmaID As String, ByVal iID As Integer, ByVal userState As Object)
            If (Me.onBeginOsnoviceSifrarnik_BrisiDelegate Is Nothing) Then
                Me.onBeginOsnoviceSifrarnik_BrisiDelegate = AddressOf Me.OnBeginOsnoviceSifrarnik_Brisi
            End If
            If (Me.onEndOsnoviceSifrarnik_BrisiDelegate Is Nothing) Then
                Me.onEndOsnoviceSifrarnik_BrisiDelegate = AddressOf Me.OnEndOsnoviceSifrarnik_Brisi
            End If
            If (Me.onOsnoviceSifrarnik_BrisiCompletedDelegate Is Nothing) Then
                Me.onOsnoviceSifrarnik_BrisiCompletedDelegate = AddressOf Me.OnOsnoviceSifrarnik_BrisiCompleted
            End If
            ' The delegates are created lazily, as for the other operations, so the first call
            ' pays for three allocations and later calls reuse them.
            MyBase.InvokeAsync(Me.onBeginOsnoviceSifrarnik_BrisiDelegate, New Object() {FirmaID, iID}, Me.onEndOsnoviceSifrarnik_BrisiDelegate, Me.onOsnoviceSifrarnik_BrisiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking grid load. Returns the DataSet from the service and writes the reply's text
        ''' into the caller's sMessage through ByRef.
        ''' </summary>
        Public Function DodaciSifrarnik_PopulateGrid(ByVal FirmaID As String, ByRef sMessage As String) As System.Data.DataSet Implements ISolreRel.DodaciSifrarnik_PopulateGrid
            Return MyBase.Channel.DodaciSifrarnik_PopulateGrid(FirmaID, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDodaciSifrarnik_PopulateGrid(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginDodaciSifrarnik_PopulateGrid
            Return MyBase.Channel.BeginDodaciSifrarnik_PopulateGrid(FirmaID, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDodaciSifrarnik_PopulateGrid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndDodaciSifrarnik_PopulateGrid
            Return MyBase.Channel.EndDodaciSifrarnik_PopulateGrid(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index 0 must be FirmaID and index 1 sMessage, matching the two-element array built in
        ''' DodaciSifrarnik_PopulateGridAsync.
        ''' </summary>
        Private Function OnBeginDodaciSifrarnik_PopulateGrid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim sMessage As String = CType(inValues(1),String)
            Return Me.BeginDodaciSifrarnik_PopulateGrid(FirmaID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The results array is {sMessage, DataSet}: the message first and the grid data second,
        ''' the same order the save operations use for {sMessage, Integer}.
        ''' </summary>
        Private Function OnEndDodaciSifrarnik_PopulateGrid(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndDodaciSifrarnik_PopulateGrid(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Completion for the grid load. It raises DodaciSifrarnik_PopulateGridCompleted only when
        ''' a handler is attached, copying the completed args unchanged.
        ''' </summary>
        Private Sub OnDodaciSifrarnik_PopulateGridCompleted(ByVal state As Object)
            If (Not (Me.DodaciSifrarnik_PopulateGridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent DodaciSifrarnik_PopulateGridCompleted(Me, New DodaciSifrarnik_PopulateGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub DodaciSifrarnik_PopulateGridAsync(ByVal FirmaID As String, ByVal sMessage As String)
            Me.DodaciSifrarnik_PopulateGridAsync(FirmaID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' The sMessage given here goes only into the request. The returned text arrives as part of
        ''' the event's results, not in the caller's variable.
        ''' </summary>
        Public Overloads Sub DodaciSifrarnik_PopulateGridAsync(ByVal FirmaID As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginDodaciSifrarnik_PopulateGridDelegate Is Nothing) Then
                Me.onBeginDodaciSifrarnik_PopulateGridDelegate = AddressOf Me.OnBeginDodaciSifrarnik_PopulateGrid
            End If
            If (Me.onEndDodaciSifrarnik_PopulateGridDelegate Is Nothing) Then
                Me.onEndDodaciSifrarnik_PopulateGridDelegate = AddressOf Me.OnEndDodaciSifrarnik_PopulateGrid
            End If
            If (Me.onDodaciSifrarnik_PopulateGridCompletedDelegate Is Nothing) Then
                Me.onDodaciSifrarnik_PopulateGridCompletedDelegate = AddressOf Me.OnDodaciSifrarnik_PopulateGridCompleted
            End If
            ' For example, ("F1", "") becomes {"F1", ""}, and OnBeginDodaciSifrarnik_PopulateGrid
            ' reads those two positions in that order.
            MyBase.InvokeAsync(Me.onBeginDodaciSifrarnik_PopulateGridDelegate, New Object() {FirmaID, sMessage}, Me.onEndDodaciSifrarnik_PopulateGridDelegate, Me.onDodaciSifrarnik_PopulateGridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking save for this table. Returns the service's Integer and updates sMessage through
        ''' ByRef, and passes isNew through unchanged.
        ''' </summary>
        Public Function DodaciSifrarnik_Snimi(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String) As Integer Implements ISolreRel.DodaciSifrarnik_Snimi
            Return MyBase.Channel.DodaciSifrarnik_Snimi(FirmaID, xDS, isNew, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDodaciSifrarnik_Snimi(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginDodaciSifrarnik_Snimi
            Return MyBase.Channel.BeginDodaciSifrarnik_Snimi(FirmaID, xDS, isNew, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDodaciSifrarnik_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.SolreRel.ISolreRel.EndDodaciSifrarnik_Snimi
            Return MyBase.Channel.EndDodaciSifrarnik_Snimi(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks four positions; the order FirmaID, xDS, isNew, sMessage must stay identical to
        ''' the array built in DodaciSifrarnik_SnimiAsync.
        ''' </summary>
        Private Function OnBeginDodaciSifrarnik_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xDS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Dim isNew As Boolean = CType(inValues(2),Boolean)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginDodaciSifrarnik_Snimi(FirmaID, xDS, isNew, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns {sMessage, Integer}. The local passed ByRef is overwritten by End before it is
        ''' packed at index 0.
        ''' </summary>
        Private Function OnEndDodaciSifrarnik_Snimi(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = GetDefaultValueForInitialization(Of String)()
            Dim retVal As Integer = Me.EndDodaciSifrarnik_Snimi(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Completion for the save. It skips the work when nobody listens, and otherwise rewraps
        ''' the args as DodaciSifrarnik_SnimiCompletedEventArgs.
        ''' </summary>
        Private Sub OnDodaciSifrarnik_SnimiCompleted(ByVal state As Object)
            If (Not (Me.DodaciSifrarnik_SnimiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent DodaciSifrarnik_SnimiCompleted(Me, New DodaciSifrarnik_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub DodaciSifrarnik_SnimiAsync(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal sMessage As String)
            Me.DodaciSifrarnik_SnimiAsync(FirmaID, xDS, isNew, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' sMessage is ByVal here, so the caller's variable is never updated; the reply text must
        ''' be taken from the event's results.
        ''' </summary>
        Public Overloads Sub DodaciSifrarnik_SnimiAsync(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginDodaciSifrarnik_SnimiDelegate Is Nothing) Then
                Me.onBeginDodaciSifrarnik_SnimiDelegate = AddressOf Me.OnBeginDodaciSifrarnik_Snimi
            End If
            If (Me.onEndDodaciSifrarnik_SnimiDelegate Is Nothing) Then
                Me.onEndDodaciSifrarnik_SnimiDelegate = AddressOf Me.OnEndDodaciSifrarnik_Snimi
            End If
            If (Me.onDodaciSifrarnik_SnimiCompletedDelegate Is Nothing) Then
                Me.onDodaciSifrarnik_SnimiCompletedDelegate = AddressOf Me.OnDodaciSifrarnik_SnimiCompleted
            End If
            ' Boxes the four arguments in the order the begin helper reads them. Passing an extra
            ' or a missing element would shift the positions.
            MyBase.InvokeAsync(Me.onBeginDodaciSifrarnik_SnimiDelegate, New Object() {FirmaID, xDS, isNew, sMessage}, Me.onEndDodaciSifrarnik_SnimiDelegate, Me.onDodaciSifrarnik_SnimiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking delete for this table; returns the service's String unchanged.
        ''' </summary>
        Public Function DodaciSifrarnik_Brisi(ByVal FirmaID As String, ByVal iID As Integer) As String Implements ISolreRel.DodaciSifrarnik_Brisi
            Return MyBase.Channel.DodaciSifrarnik_Brisi(FirmaID, iID)
        End Function
        
        ''' <summary>
        ''' The short attribute name EditorBrowsable refers to the same EditorBrowsableAttribute as
        ''' the other pairs, so these members are hidden in the same way.
        ''' </summary>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDodaciSifrarnik_Brisi(ByVal FirmaID As String, ByVal iID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginDodaciSifrarnik_Brisi
            Return MyBase.Channel.BeginDodaciSifrarnik_Brisi(FirmaID, iID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDodaciSifrarnik_Brisi(ByVal result As System.IAsyncResult) As String Implements LineWin.SolreRel.ISolreRel.EndDodaciSifrarnik_Brisi
            Return MyBase.Channel.EndDodaciSifrarnik_Brisi(result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID from index 0 and iID from index 1, the order used by
        ''' DodaciSifrarnik_BrisiAsync.
        ''' </summary>
        Private Function OnBeginDodaciSifrarnik_Brisi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim iID As Integer = CType(inValues(1),Integer)
            Return Me.BeginDodaciSifrarnik_Brisi(FirmaID, iID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Single output, so the results array holds only the returned String at index 0.
        ''' </summary>
        Private Function OnEndDodaciSifrarnik_Brisi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndDodaciSifrarnik_Brisi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion for the delete. It raises DodaciSifrarnik_BrisiCompleted only when a handler
        ''' is attached.
        ''' </summary>
        Private Sub OnDodaciSifrarnik_BrisiCompleted(ByVal state As Object)
            If (Not (Me.DodaciSifrarnik_BrisiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent DodaciSifrarnik_BrisiCompleted(Me, New DodaciSifrarnik_BrisiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub DodaciSifrarnik_BrisiAsync(ByVal FirmaID As String, ByVal iID As Integer)
            Me.DodaciSifrarnik_BrisiAsync(FirmaID, iID, Nothing)
        End Sub
        
        ''' <summary>
        ''' For example, ("F1", 12, Nothing) builds {"F1", 12}, and the handler later receives
        ''' e.UserState as Nothing.
        ''' </summary>
        Public Overloads Sub DodaciSifrarnik_BrisiAsync(ByVal FirmaID As String, ByVal iID As Integer, ByVal userState As Object)
            If (Me.onBeginDodaciSifrarnik_BrisiDelegate Is Nothing) Then
                Me.onBeginDodaciSifrarnik_BrisiDelegate = AddressOf Me.OnBeginDodaciSifrarnik_Brisi
            End If
            If (Me.onEndDodaciSifrarnik_BrisiDelegate Is Nothing) Then
                Me.onEndDodaciSifrarnik_BrisiDelegate = AddressOf Me.OnEndDodaciSifrarnik_Brisi
            End If
            If (Me.onDodaciSifrarnik_BrisiCompletedDelegate Is Nothing) Then
                Me.onDodaciSifrarnik_BrisiCompletedDelegate = AddressOf Me.OnDodaciSifrarnik_BrisiCompleted
            End If
            ' The cached delegates and the boxed argument array go to InvokeAsync, which owns the
            ' rest of the call sequence.
            MyBase.InvokeAsync(Me.onBeginDodaciSifrarnik_BrisiDelegate, New Object() {FirmaID, iID}, Me.onEndDodaciSifrarnik_BrisiDelegate, Me.onDodaciSifrarnik_BrisiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' This member name must match the ISolreRel member named in the Implements clause,
        ''' including its capitalization.
        ''' </summary>
        Public Function KreditiSIfrarnik_PopulateGrid(ByVal FirmaID As String, ByRef sMessage As String) As System.Data.DataSet Implements ISolreRel.KreditiSIfrarnik_PopulateGrid
            ' The Channel call uses the same spelling as the interface member, because Channel is
            ' typed as ISolreRel.
            Return MyBase.Channel.KreditiSIfrarnik_PopulateGrid(FirmaID, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKreditiSIfrarnik_PopulateGrid(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginKreditiSIfrarnik_PopulateGrid
            Return MyBase.Channel.BeginKreditiSIfrarnik_PopulateGrid(FirmaID, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKreditiSIfrarnik_PopulateGrid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndKreditiSIfrarnik_PopulateGrid
            Return MyBase.Channel.EndKreditiSIfrarnik_PopulateGrid(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index 0 is FirmaID and index 1 is sMessage, matching KreditiSIfrarnik_PopulateGridAsync.
        ''' </summary>
        Private Function OnBeginKreditiSIfrarnik_PopulateGrid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim sMessage As String = CType(inValues(1),String)
            Return Me.BeginKreditiSIfrarnik_PopulateGrid(FirmaID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns {sMessage, DataSet}, with End filling the ByRef sMessage before it is packed.
        ''' </summary>
        Private Function OnEndKreditiSIfrarnik_PopulateGrid(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndKreditiSIfrarnik_PopulateGrid(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Completion for the grid load of this table. It copies the completed args unchanged into
        ''' the typed event args.
        ''' </summary>
        Private Sub OnKreditiSIfrarnik_PopulateGridCompleted(ByVal state As Object)
            If (Not (Me.KreditiSIfrarnik_PopulateGridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent KreditiSIfrarnik_PopulateGridCompleted(Me, New KreditiSIfrarnik_PopulateGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub KreditiSIfrarnik_PopulateGridAsync(ByVal FirmaID As String, ByVal sMessage As String)
            Me.KreditiSIfrarnik_PopulateGridAsync(FirmaID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' sMessage is sent only as request input here; the reply text is available through the
        ''' event's results.
        ''' </summary>
        Public Overloads Sub KreditiSIfrarnik_PopulateGridAsync(ByVal FirmaID As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginKreditiSIfrarnik_PopulateGridDelegate Is Nothing) Then
                Me.onBeginKreditiSIfrarnik_PopulateGridDelegate = AddressOf Me.OnBeginKreditiSIfrarnik_PopulateGrid
            End If
            If (Me.onEndKreditiSIfrarnik_PopulateGridDelegate Is Nothing) Then
                Me.onEndKreditiSIfrarnik_PopulateGridDelegate = AddressOf Me.OnEndKreditiSIfrarnik_PopulateGrid
            End If
            If (Me.onKreditiSIfrarnik_PopulateGridCompletedDelegate Is Nothing) Then
                Me.onKreditiSIfrarnik_PopulateGridCompletedDelegate = AddressOf Me.OnKreditiSIfrarnik_PopulateGridCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginKreditiSIfrarnik_PopulateGridDelegate, New Object() {FirmaID, sMessage}, Me.onEndKreditiSIfrarnik_PopulateGridDelegate, Me.onKreditiSIfrarnik_PopulateGridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking import of the given DataSet. Nacin is passed as a Short, the service's String
        ''' reply is returned, and there is no ByRef output.
        ''' </summary>
        Public Function KreditiSifrarnik_ImportExcel_Novi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal Nacin As Short) As String Implements ISolreRel.KreditiSifrarnik_ImportExcel_Novi
            Return MyBase.Channel.KreditiSifrarnik_ImportExcel_Novi(FirmaID, DS, Nacin)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKreditiSifrarnik_ImportExcel_Novi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal Nacin As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginKreditiSifrarnik_ImportExcel_Novi
            Return MyBase.Channel.BeginKreditiSifrarnik_ImportExcel_Novi(FirmaID, DS, Nacin, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKreditiSifrarnik_ImportExcel_Novi(ByVal result As System.IAsyncResult) As String Implements LineWin.SolreRel.ISolreRel.EndKreditiSifrarnik_ImportExcel_Novi
            Return MyBase.Channel.EndKreditiSifrarnik_ImportExcel_Novi(result)
        End Function
        
        Private Function OnBeginKreditiSifrarnik_ImportExcel_Novi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim DS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            ' Nacin is boxed as a Short in the async method and converted back here. For example,
            ' {"F1", ds, 2S} yields Nacin = 2 from index 2.
            Dim Nacin As Short = CType(inValues(2),Short)
            Return Me.BeginKreditiSifrarnik_ImportExcel_Novi(FirmaID, DS, Nacin, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Single output, so the results array holds only the returned String at index 0.
        ''' </summary>
        Private Function OnEndKreditiSifrarnik_ImportExcel_Novi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndKreditiSifrarnik_ImportExcel_Novi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion for the import. It raises KreditiSifrarnik_ImportExcel_NoviCompleted only
        ''' when a handler is attached.
        ''' </summary>
        Private Sub OnKreditiSifrarnik_ImportExcel_NoviCompleted(ByVal state As Object)
            If (Not (Me.KreditiSifrarnik_ImportExcel_NoviCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent KreditiSifrarnik_ImportExcel_NoviCompleted(Me, New KreditiSifrarnik_ImportExcel_NoviCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub KreditiSifrarnik_ImportExcel_NoviAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal Nacin As Short)
            Me.KreditiSifrarnik_ImportExcel_NoviAsync(FirmaID, DS, Nacin, Nothing)
        End Sub
        
        Public Overloads Sub KreditiSifrarnik_ImportExcel_NoviAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal Nacin As Short, ByVal userState As Object)
            If (Me.onBeginKreditiSifrarnik_ImportExcel_NoviDelegate Is Nothing) Then
                Me.onBeginKreditiSifrarnik_ImportExcel_NoviDelegate = AddressOf Me.OnBeginKreditiSifrarnik_ImportExcel_Novi
            End If
            If (Me.onEndKreditiSifrarnik_ImportExcel_NoviDelegate Is Nothing) Then
                Me.onEndKreditiSifrarnik_ImportExcel_NoviDelegate = AddressOf Me.OnEndKreditiSifrarnik_ImportExcel_Novi
            End If
            If (Me.onKreditiSifrarnik_ImportExcel_NoviCompletedDelegate Is Nothing) Then
                Me.onKreditiSifrarnik_ImportExcel_NoviCompletedDelegate = AddressOf Me.OnKreditiSifrarnik_ImportExcel_NoviCompleted
            End If
            ' The three arguments are boxed in the order OnBeginKreditiSifrarnik_ImportExcel_Novi
            ' unpacks them: FirmaID, DS, Nacin.
            MyBase.InvokeAsync(Me.onBeginKreditiSifrarnik_ImportExcel_NoviDelegate, New Object() {FirmaID, DS, Nacin}, Me.onEndKreditiSifrarnik_ImportExcel_NoviDelegate, Me.onKreditiSifrarnik_ImportExcel_NoviCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking save for this table. Returns the service's Integer and writes the reply's text
        ''' into sMessage through ByRef.
        ''' </summary>
        Public Function KreditiSifrarnik_Snimi(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String) As Integer Implements ISolreRel.KreditiSifrarnik_Snimi
            Return MyBase.Channel.KreditiSifrarnik_Snimi(FirmaID, xDS, isNew, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKreditiSifrarnik_Snimi(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginKreditiSifrarnik_Snimi
            ' sMessage is passed ByRef to Begin. In the other Begin/End pairs here, the reply's
            ' text is written by the End call's ByRef sMessage, so the value given to Begin only
            ' goes out with the request.
            Return MyBase.Channel.BeginKreditiSifrarnik_Snimi(FirmaID, xDS, isNew, sMessage, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
