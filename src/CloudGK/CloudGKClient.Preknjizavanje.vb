' Forwards a group of ICloudGK service operations through the WCF channel that ClientBase holds,
' offering them as blocking calls, as Begin/End pairs and as event-based Async methods. On the
' event path, the public Async overload caches three private delegates and calls
' ClientBase.InvokeAsync. InvokeAsync calls the OnBegin adapter with the packed argument array,
' the OnEnd adapter collects the reply into an object array, and the OnCompleted adapter wraps
' that array and raises the matching Completed event. The packing order, the unpacking indexes and
' the result order must stay in step for each operation. The only state kept here is the cached
' delegates, shared by all calls on one client instance.
Option Strict On
Option Explicit On


Namespace CloudGK
    
    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements LineWin.CloudGK.ICloudGK
        
        ''' <summary>
        ''' The Advanced attribute hides this from default editor member lists. The arguments go
        ''' straight to the channel, which starts the request and returns an IAsyncResult. That
        ''' IAsyncResult must later be handed to EndStalnaRekapitulacija, which is the only place
        ''' the reply is collected.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginStalnaRekapitulacija(ByVal FrimaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short, ByVal isDatNalog As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginStalnaRekapitulacija
            Return MyBase.Channel.BeginStalnaRekapitulacija(FrimaID, OdDat, DoDat, Vrsta, isDatNalog, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call started by BeginStalnaRekapitulacija. It waits for the reply
        ''' belonging to result, writes the service's message into the ByRef sMessage and returns
        ''' the DataSet. A fault from the service is thrown from here, not from the Begin half.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndStalnaRekapitulacija(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndStalnaRekapitulacija
            Return MyBase.Channel.EndStalnaRekapitulacija(sMessage, result)
        End Function
        
        ''' <summary>
        ''' ClientBase.InvokeAsync calls this adapter with the array built in
        ''' StalnaRekapitulacijaAsync, read strictly by position: 0 FrimaID, 1 OdDat, 2 DoDat, 3
        ''' Vrsta, 4 isDatNalog, 5 sMessage. If the array were reordered so that a boxed Date sat at
        ''' index 3, the cast to Short would throw InvalidCastException.
        ''' </summary>
        Private Function OnBeginStalnaRekapitulacija(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FrimaID As String = CType(inValues(0),String)
            Dim OdDat As Date = CType(inValues(1),Date)
            Dim DoDat As Date = CType(inValues(2),Date)
            Dim Vrsta As Short = CType(inValues(3),Short)
            Dim isDatNalog As Short = CType(inValues(4),Short)
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginStalnaRekapitulacija(FrimaID, OdDat, DoDat, Vrsta, isDatNalog, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage starts as the default String, which is Nothing, and EndStalnaRekapitulacija
        ''' then overwrites it through ByRef. The array reaches the Completed adapter unchanged as
        ''' e.Results, with the message at index 0 and the DataSet at index 1. Reordering it changes
        ''' what the event-args type finds at each index.
        ''' </summary>
        Private Function OnEndStalnaRekapitulacija(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = MyBase.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndStalnaRekapitulacija(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' ClientBase calls this once the asynchronous call finishes, passing an
        ''' InvokeAsyncCompletedEventArgs as state. StalnaRekapitulacijaCompletedEvent is the hidden
        ''' field Visual Basic generates behind the event, so the check skips the cast and the
        ''' allocation when nobody has subscribed. Results, Error, Cancelled and UserState are
        ''' copied across unchanged, so a failed call still raises the event, with Error set.
        ''' </summary>
        Private Sub OnStalnaRekapitulacijaCompleted(ByVal state As Object)
            If (Not (Me.StalnaRekapitulacijaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent StalnaRekapitulacijaCompleted(Me, New StalnaRekapitulacijaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StalnaRekapitulacijaAsync(ByVal FrimaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short, ByVal isDatNalog As Short, ByVal sMessage As String)
            ' Overload for callers who do not need to tell calls apart; it passes Nothing as
            ' userState, so UserState in the completion event args is Nothing.
            Me.StalnaRekapitulacijaAsync(FrimaID, OdDat, DoDat, Vrsta, isDatNalog, sMessage, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StalnaRekapitulacijaAsync(ByVal FrimaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short, ByVal isDatNalog As Short, ByVal sMessage As String, ByVal userState As Object)
            ' Each of the three delegates is created on the first Async call and kept in a field.
            ' Later calls on the same client reuse those instances instead of building new ones.
            If (Me.onBeginStalnaRekapitulacijaDelegate Is Nothing) Then
                Me.onBeginStalnaRekapitulacijaDelegate = AddressOf Me.OnBeginStalnaRekapitulacija
            End If
            If (Me.onEndStalnaRekapitulacijaDelegate Is Nothing) Then
                Me.onEndStalnaRekapitulacijaDelegate = AddressOf Me.OnEndStalnaRekapitulacija
            End If
            If (Me.onStalnaRekapitulacijaCompletedDelegate Is Nothing) Then
                Me.onStalnaRekapitulacijaCompletedDelegate = AddressOf Me.OnStalnaRekapitulacijaCompleted
            End If
            ' InvokeAsync returns at once. The arguments travel as one object array in parameter
            ' order, which must match the indexes OnBeginStalnaRekapitulacija reads. Completion is
            ' posted through the synchronization context captured at this call, so a call made
            ' from a UI thread gets its event on that thread. sMessage is ByVal here, so the
            ' caller's variable never changes; the service's message is only reachable through the
            ' event args.
            MyBase.InvokeAsync(Me.onBeginStalnaRekapitulacijaDelegate, New Object() {FrimaID, OdDat, DoDat, Vrsta, isDatNalog, sMessage}, Me.onEndStalnaRekapitulacijaDelegate, Me.onStalnaRekapitulacijaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form: waits on the channel until the service replies, then returns the DataSet
        ''' and writes the reply's message back into the caller's sMessage.
        ''' </summary>
        Function StalnaPlocice(ByVal FirmaID As String, ByVal xNiz As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.StalnaPlocice
            Return MyBase.Channel.StalnaPlocice(FirmaID, xNiz, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts StalnaPlocice without blocking; the returned IAsyncResult must be passed to
        ''' EndStalnaPlocice to get the DataSet and message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginStalnaPlocice(ByVal FirmaID As String, ByVal xNiz As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginStalnaPlocice
            Return MyBase.Channel.BeginStalnaPlocice(FirmaID, xNiz, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the reply tied to result, fills sMessage through ByRef and returns the
        ''' DataSet; faults from the service are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndStalnaPlocice(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndStalnaPlocice
            Return MyBase.Channel.EndStalnaPlocice(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Positional unpacking: 0 FirmaID, 1 xNiz, 2 sMessage. This is the same order
        ''' StalnaPlociceAsync packs them in.
        ''' </summary>
        Private Function OnBeginStalnaPlocice(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xNiz As String = CType(inValues(1),String)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginStalnaPlocice(FirmaID, xNiz, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same result layout as the other message-returning operations: the message at
        ''' index 0, the DataSet at index 1, both handed on as e.Results.
        ''' </summary>
        Private Function OnEndStalnaPlocice(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = MyBase.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndStalnaPlocice(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises StalnaPlociceCompleted only when a handler is attached. An error that InvokeAsync
        ''' reports through e.Error still produces the event, so handlers must check Error before
        ''' using the results.
        ''' </summary>
        Private Sub OnStalnaPlociceCompleted(ByVal state As Object)
            If (Not (Me.StalnaPlociceCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent StalnaPlociceCompleted(Me, New StalnaPlociceCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StalnaPlociceAsync(ByVal FirmaID As String, ByVal xNiz As String, ByVal sMessage As String)
            ' Passes Nothing as userState, so completion args for this call carry Nothing in
            ' UserState.
            Me.StalnaPlociceAsync(FirmaID, xNiz, sMessage, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub StalnaPlociceAsync(ByVal FirmaID As String, ByVal xNiz As String, ByVal sMessage As String, ByVal userState As Object)
            ' Lazy delegate caching, the same pattern every userState overload in this class uses.
            If (Me.onBeginStalnaPlociceDelegate Is Nothing) Then
                Me.onBeginStalnaPlociceDelegate = AddressOf Me.OnBeginStalnaPlocice
            End If
            If (Me.onEndStalnaPlociceDelegate Is Nothing) Then
                Me.onEndStalnaPlociceDelegate = AddressOf Me.OnEndStalnaPlocice
            End If
            If (Me.onStalnaPlociceCompletedDelegate Is Nothing) Then
                Me.onStalnaPlociceCompletedDelegate = AddressOf Me.OnStalnaPlociceCompleted
            End If
            ' Packs three values. Any change to this parameter list needs the same change to the
            ' indexes read in OnBeginStalnaPlocice.
            MyBase.InvokeAsync(Me.onBeginStalnaPlociceDelegate, New Object() {FirmaID, xNiz, sMessage}, Me.onEndStalnaPlociceDelegate, Me.onStalnaPlociceCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns the service's Boolean, with the reply's message copied back
        ''' into the caller's sMessage.
        ''' </summary>
        Function PovratNaloga_Stalna(ByVal FirmaID As String, ByVal sVN As String, ByVal sNalog As String, ByVal deDatum As Date, ByRef sMessage As String) As Boolean Implements LineWin.CloudGK.ICloudGK.PovratNaloga_Stalna
            Return MyBase.Channel.PovratNaloga_Stalna(FirmaID, sVN, sNalog, deDatum, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half of PovratNaloga_Stalna. The IAsyncResult it returns is the handle
        ''' EndPovratNaloga_Stalna needs to collect the Boolean and message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginPovratNaloga_Stalna(ByVal FirmaID As String, ByVal sVN As String, ByVal sNalog As String, ByVal deDatum As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPovratNaloga_Stalna
            Return MyBase.Channel.BeginPovratNaloga_Stalna(FirmaID, sVN, sNalog, deDatum, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the reply, writes the message into sMessage and returns the Boolean; a service
        ''' fault surfaces as an exception here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndPovratNaloga_Stalna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements LineWin.CloudGK.ICloudGK.EndPovratNaloga_Stalna
            Return MyBase.Channel.EndPovratNaloga_Stalna(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads five positions in the order PovratNaloga_StalnaAsync packs them: FirmaID, sVN,
        ''' sNalog, deDatum at index 3 (cast back from a boxed Date), then sMessage at index 4.
        ''' </summary>
        Private Function OnBeginPovratNaloga_Stalna(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim sVN As String = CType(inValues(1),String)
            Dim sNalog As String = CType(inValues(2),String)
            Dim deDatum As Date = CType(inValues(3),Date)
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginPovratNaloga_Stalna(FirmaID, sVN, sNalog, deDatum, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the message and the Boolean. A reply of True, for example, yields a two-element
        ''' array with the message at index 0 and a boxed True at index 1.
        ''' </summary>
        Private Function OnEndPovratNaloga_Stalna(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = MyBase.GetDefaultValueForInitialization(Of String)()
            Dim retVal As Boolean = Me.EndPovratNaloga_Stalna(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Skips the work when no handler is attached; otherwise it wraps the completion data,
        ''' including any Error, in PovratNaloga_StalnaCompletedEventArgs.
        ''' </summary>
        Private Sub OnPovratNaloga_StalnaCompleted(ByVal state As Object)
            If (Not (Me.PovratNaloga_StalnaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent PovratNaloga_StalnaCompleted(Me, New PovratNaloga_StalnaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PovratNaloga_StalnaAsync(ByVal FirmaID As String, ByVal sVN As String, ByVal sNalog As String, ByVal deDatum As Date, ByVal sMessage As String)
            ' Passes Nothing as userState to the full overload.
            Me.PovratNaloga_StalnaAsync(FirmaID, sVN, sNalog, deDatum, sMessage, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PovratNaloga_StalnaAsync(ByVal FirmaID As String, ByVal sVN As String, ByVal sNalog As String, ByVal deDatum As Date, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPovratNaloga_StalnaDelegate Is Nothing) Then
                Me.onBeginPovratNaloga_StalnaDelegate = AddressOf Me.OnBeginPovratNaloga_Stalna
            End If
            If (Me.onEndPovratNaloga_StalnaDelegate Is Nothing) Then
                Me.onEndPovratNaloga_StalnaDelegate = AddressOf Me.OnEndPovratNaloga_Stalna
            End If
            If (Me.onPovratNaloga_StalnaCompletedDelegate Is Nothing) Then
                Me.onPovratNaloga_StalnaCompletedDelegate = AddressOf Me.OnPovratNaloga_StalnaCompleted
            End If
            ' deDatum is boxed into the array here and unboxed in OnBeginPovratNaloga_Stalna. The
            ' order of the five values must match that adapter's index reads.
            MyBase.InvokeAsync(Me.onBeginPovratNaloga_StalnaDelegate, New Object() {FirmaID, sVN, sNalog, deDatum, sMessage}, Me.onEndPovratNaloga_StalnaDelegate, Me.onPovratNaloga_StalnaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call; Filter is sent as a Short, and the reply's message is written back into
        ''' sMessage next to the returned DataSet.
        ''' </summary>
        Function Preknjizavanje_PopulateGrid(ByVal FirmaID As String, ByVal Filter As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.Preknjizavanje_PopulateGrid
            Return MyBase.Channel.Preknjizavanje_PopulateGrid(FirmaID, Filter, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the request without blocking; pair it with EndPreknjizavanje_PopulateGrid using
        ''' the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginPreknjizavanje_PopulateGrid(ByVal FirmaID As String, ByVal Filter As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPreknjizavanje_PopulateGrid
            Return MyBase.Channel.BeginPreknjizavanje_PopulateGrid(FirmaID, Filter, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the DataSet and message for result; faults are thrown from here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndPreknjizavanje_PopulateGrid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndPreknjizavanje_PopulateGrid
            Return MyBase.Channel.EndPreknjizavanje_PopulateGrid(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads index 1 as Short because Preknjizavanje_PopulateGridAsync boxes Filter as a Short;
        ''' index 2 is sMessage.
        ''' </summary>
        Private Function OnBeginPreknjizavanje_PopulateGrid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Filter As Short = CType(inValues(1),Short)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginPreknjizavanje_PopulateGrid(FirmaID, Filter, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Two results in fixed order, message then DataSet, which is what
        ''' Preknjizavanje_PopulateGridCompletedEventArgs receives as e.Results.
        ''' </summary>
        Private Function OnEndPreknjizavanje_PopulateGrid(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = MyBase.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndPreknjizavanje_PopulateGrid(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Copies the completion data into the typed event args only when
        ''' Preknjizavanje_PopulateGridCompleted has subscribers.
        ''' </summary>
        Private Sub OnPreknjizavanje_PopulateGridCompleted(ByVal state As Object)
            If (Not (Me.Preknjizavanje_PopulateGridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Preknjizavanje_PopulateGridCompleted(Me, New Preknjizavanje_PopulateGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Preknjizavanje_PopulateGridAsync(ByVal FirmaID As String, ByVal Filter As Short, ByVal sMessage As String)
            ' Passes Nothing as userState to the full overload.
            Me.Preknjizavanje_PopulateGridAsync(FirmaID, Filter, sMessage, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Preknjizavanje_PopulateGridAsync(ByVal FirmaID As String, ByVal Filter As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPreknjizavanje_PopulateGridDelegate Is Nothing) Then
                Me.onBeginPreknjizavanje_PopulateGridDelegate = AddressOf Me.OnBeginPreknjizavanje_PopulateGrid
            End If
            If (Me.onEndPreknjizavanje_PopulateGridDelegate Is Nothing) Then
                Me.onEndPreknjizavanje_PopulateGridDelegate = AddressOf Me.OnEndPreknjizavanje_PopulateGrid
            End If
            If (Me.onPreknjizavanje_PopulateGridCompletedDelegate Is Nothing) Then
                Me.onPreknjizavanje_PopulateGridCompletedDelegate = AddressOf Me.OnPreknjizavanje_PopulateGridCompleted
            End If
            ' Packs FirmaID, Filter and sMessage in that order to match the reads in
            ' OnBeginPreknjizavanje_PopulateGrid.
            MyBase.InvokeAsync(Me.onBeginPreknjizavanje_PopulateGridDelegate, New Object() {FirmaID, Filter, sMessage}, Me.onEndPreknjizavanje_PopulateGridDelegate, Me.onPreknjizavanje_PopulateGridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends the whole DataSet xDS with isNew and returns the Integer the service produces.
        ''' There is no sMessage here, so the caller gets only that number or an exception.
        ''' </summary>
        Function Preknjizavanje_Snimi(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean) As Integer Implements LineWin.CloudGK.ICloudGK.Preknjizavanje_Snimi
            Return MyBase.Channel.Preknjizavanje_Snimi(FirmaID, xDS, isNew)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginPreknjizavanje_Snimi(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPreknjizavanje_Snimi
            Return MyBase.Channel.BeginPreknjizavanje_Snimi(FirmaID, xDS, isNew, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes no ByRef message, unlike the operations above; it returns the Integer or throws.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndPreknjizavanje_Snimi(ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudGK.ICloudGK.EndPreknjizavanje_Snimi
            Return MyBase.Channel.EndPreknjizavanje_Snimi(result)
        End Function
        
        ''' <summary>
        ''' Index 1 is cast back to DataSet and index 2 to Boolean. A Nothing at index 1 stays
        ''' Nothing, because CType of Nothing to a reference type yields Nothing.
        ''' </summary>
        Private Function OnBeginPreknjizavanje_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xDS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Dim isNew As Boolean = CType(inValues(2),Boolean)
            Return Me.BeginPreknjizavanje_Snimi(FirmaID, xDS, isNew, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Only one result, so the array has length 1 with the Integer at index 0; this is the
        ''' whole of e.Results for Preknjizavanje_SnimiCompletedEventArgs.
        ''' </summary>
        Private Function OnEndPreknjizavanje_Snimi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Integer = Me.EndPreknjizavanje_Snimi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Skips the cast and the allocation when no handler is attached; otherwise any error,
        ''' cancellation and user state reach the typed event args unchanged.
        ''' </summary>
        Private Sub OnPreknjizavanje_SnimiCompleted(ByVal state As Object)
            If (Not (Me.Preknjizavanje_SnimiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Preknjizavanje_SnimiCompleted(Me, New Preknjizavanje_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Preknjizavanje_SnimiAsync(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean)
            ' Passes Nothing as userState to the full overload.
            Me.Preknjizavanje_SnimiAsync(FirmaID, xDS, isNew, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Preknjizavanje_SnimiAsync(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal userState As Object)
            If (Me.onBeginPreknjizavanje_SnimiDelegate Is Nothing) Then
                Me.onBeginPreknjizavanje_SnimiDelegate = AddressOf Me.OnBeginPreknjizavanje_Snimi
            End If
            If (Me.onEndPreknjizavanje_SnimiDelegate Is Nothing) Then
                Me.onEndPreknjizavanje_SnimiDelegate = AddressOf Me.OnEndPreknjizavanje_Snimi
            End If
            If (Me.onPreknjizavanje_SnimiCompletedDelegate Is Nothing) Then
                Me.onPreknjizavanje_SnimiCompletedDelegate = AddressOf Me.OnPreknjizavanje_SnimiCompleted
            End If
            ' The DataSet travels as a reference inside the array; the order FirmaID, xDS, isNew
            ' must match OnBeginPreknjizavanje_Snimi.
            MyBase.InvokeAsync(Me.onBeginPreknjizavanje_SnimiDelegate, New Object() {FirmaID, xDS, isNew}, Me.onEndPreknjizavanje_SnimiDelegate, Me.onPreknjizavanje_SnimiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends FirmaID and iID and returns the service's Boolean; there is no
        ''' message output.
        ''' </summary>
        Function Preknjizavanje_Brisi(ByVal FirmaID As String, ByVal iID As Integer) As Boolean Implements LineWin.CloudGK.ICloudGK.Preknjizavanje_Brisi
            Return MyBase.Channel.Preknjizavanje_Brisi(FirmaID, iID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginPreknjizavanje_Brisi(ByVal FirmaID As String, ByVal iID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPreknjizavanje_Brisi
            Return MyBase.Channel.BeginPreknjizavanje_Brisi(FirmaID, iID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndPreknjizavanje_Brisi(ByVal result As System.IAsyncResult) As Boolean Implements LineWin.CloudGK.ICloudGK.EndPreknjizavanje_Brisi
            Return MyBase.Channel.EndPreknjizavanje_Brisi(result)
        End Function
        
        ''' <summary>
        ''' Two positional reads: FirmaID at 0 and iID at 1, unboxed to Integer.
        ''' </summary>
        Private Function OnBeginPreknjizavanje_Brisi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim iID As Integer = CType(inValues(1),Integer)
            Return Me.BeginPreknjizavanje_Brisi(FirmaID, iID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Single-element result array holding the boxed Boolean at index 0.
        ''' </summary>
        Private Function OnEndPreknjizavanje_Brisi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndPreknjizavanje_Brisi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Preknjizavanje_BrisiCompleted only for subscribers, with Error set when the call
        ''' failed.
        ''' </summary>
        Private Sub OnPreknjizavanje_BrisiCompleted(ByVal state As Object)
            If (Not (Me.Preknjizavanje_BrisiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Preknjizavanje_BrisiCompleted(Me, New Preknjizavanje_BrisiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Preknjizavanje_BrisiAsync(ByVal FirmaID As String, ByVal iID As Integer)
            ' Passes Nothing as userState to the full overload.
            Me.Preknjizavanje_BrisiAsync(FirmaID, iID, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Preknjizavanje_BrisiAsync(ByVal FirmaID As String, ByVal iID As Integer, ByVal userState As Object)
            If (Me.onBeginPreknjizavanje_BrisiDelegate Is Nothing) Then
                Me.onBeginPreknjizavanje_BrisiDelegate = AddressOf Me.OnBeginPreknjizavanje_Brisi
            End If
            If (Me.onEndPreknjizavanje_BrisiDelegate Is Nothing) Then
                Me.onEndPreknjizavanje_BrisiDelegate = AddressOf Me.OnEndPreknjizavanje_Brisi
            End If
            If (Me.onPreknjizavanje_BrisiCompletedDelegate Is Nothing) Then
                Me.onPreknjizavanje_BrisiCompletedDelegate = AddressOf Me.OnPreknjizavanje_BrisiCompleted
            End If
            ' Packs only FirmaID and iID, matching the two indexes OnBeginPreknjizavanje_Brisi
            ' reads.
            MyBase.InvokeAsync(Me.onBeginPreknjizavanje_BrisiDelegate, New Object() {FirmaID, iID}, Me.onEndPreknjizavanje_BrisiDelegate, Me.onPreknjizavanje_BrisiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' A Sub: the service returns no value, so a blocking caller learns of a failure only
        ''' through an exception.
        ''' </summary>
        Sub Preknjizavanje_Preknjizi(ByVal FirmaID As String) Implements LineWin.CloudGK.ICloudGK.Preknjizavanje_Preknjizi
            MyBase.Channel.Preknjizavanje_Preknjizi(FirmaID)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginPreknjizavanje_Preknjizi(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPreknjizavanje_Preknjizi
            Return MyBase.Channel.BeginPreknjizavanje_Preknjizi(FirmaID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Sub EndPreknjizavanje_Preknjizi(ByVal result As System.IAsyncResult) Implements LineWin.CloudGK.ICloudGK.EndPreknjizavanje_Preknjizi
            MyBase.Channel.EndPreknjizavanje_Preknjizi(result)
        End Sub
        
        Private Function OnBeginPreknjizavanje_Preknjizi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Only one argument, FirmaID, at index 0.
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginPreknjizavanje_Preknjizi(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing instead of an array because there is nothing to report;
        ''' OnPreknjizavanje_PreknjiziCompleted never reads e.Results.
        ''' </summary>
        Private Function OnEndPreknjizavanje_Preknjizi(ByVal result As System.IAsyncResult) As Object()
            Me.EndPreknjizavanje_Preknjizi(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Uses the plain AsyncCompletedEventArgs, so handlers see only Error, Cancelled and
        ''' UserState. Checking Error is the only way for them to learn that the call failed.
        ''' </summary>
        Private Sub OnPreknjizavanje_PreknjiziCompleted(ByVal state As Object)
            If (Not (Me.Preknjizavanje_PreknjiziCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Preknjizavanje_PreknjiziCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Preknjizavanje_PreknjiziAsync(ByVal FirmaID As String)
            ' Passes Nothing as userState to the full overload.
            Me.Preknjizavanje_PreknjiziAsync(FirmaID, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Preknjizavanje_PreknjiziAsync(ByVal FirmaID As String, ByVal userState As Object)
            If (Me.onBeginPreknjizavanje_PreknjiziDelegate Is Nothing) Then
                Me.onBeginPreknjizavanje_PreknjiziDelegate = AddressOf Me.OnBeginPreknjizavanje_Preknjizi
            End If
            If (Me.onEndPreknjizavanje_PreknjiziDelegate Is Nothing) Then
                Me.onEndPreknjizavanje_PreknjiziDelegate = AddressOf Me.OnEndPreknjizavanje_Preknjizi
            End If
            If (Me.onPreknjizavanje_PreknjiziCompletedDelegate Is Nothing) Then
                Me.onPreknjizavanje_PreknjiziCompletedDelegate = AddressOf Me.OnPreknjizavanje_PreknjiziCompleted
            End If
            ' Packs just FirmaID; completion goes through the same cached-delegate path as the
            ' other operations.
            MyBase.InvokeAsync(Me.onBeginPreknjizavanje_PreknjiziDelegate, New Object() {FirmaID}, Me.onEndPreknjizavanje_PreknjiziDelegate, Me.onPreknjizavanje_PreknjiziCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call whose String comes back as the return value rather than through a ByRef
        ''' sMessage.
        ''' </summary>
        Function Preknjizavanje_Preknjizi_SaPorukom(ByVal FirmaID As String) As String Implements LineWin.CloudGK.ICloudGK.Preknjizavanje_Preknjizi_SaPorukom
            Return MyBase.Channel.Preknjizavanje_Preknjizi_SaPorukom(FirmaID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginPreknjizavanje_Preknjizi_SaPorukom(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPreknjizavanje_Preknjizi_SaPorukom
            Return MyBase.Channel.BeginPreknjizavanje_Preknjizi_SaPorukom(FirmaID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndPreknjizavanje_Preknjizi_SaPorukom(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndPreknjizavanje_Preknjizi_SaPorukom
            Return MyBase.Channel.EndPreknjizavanje_Preknjizi_SaPorukom(result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID from index 0, the only value Preknjizavanje_Preknjizi_SaPorukomAsync
        ''' packs.
        ''' </summary>
        Private Function OnBeginPreknjizavanje_Preknjizi_SaPorukom(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginPreknjizavanje_Preknjizi_SaPorukom(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Single-element array with the String at index 0; a Nothing reply is stored as Nothing in
        ''' that slot.
        ''' </summary>
        Private Function OnEndPreknjizavanje_Preknjizi_SaPorukom(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndPreknjizavanje_Preknjizi_SaPorukom(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Skips the work when there are no subscribers; otherwise it passes e.Results, with the
        ''' String at index 0, into the typed event args along with any Error.
        ''' </summary>
        Private Sub OnPreknjizavanje_Preknjizi_SaPorukomCompleted(ByVal state As Object)
            If (Not (Me.Preknjizavanje_Preknjizi_SaPorukomCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Preknjizavanje_Preknjizi_SaPorukomCompleted(Me, New Preknjizavanje_Preknjizi_SaPorukomCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Preknjizavanje_Preknjizi_SaPorukomAsync(ByVal FirmaID As String)
            ' Passes Nothing as userState to the full overload.
            Me.Preknjizavanje_Preknjizi_SaPorukomAsync(FirmaID, CType(Nothing,Object))
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Preknjizavanje_Preknjizi_SaPorukomAsync(ByVal FirmaID As String, ByVal userState As Object)
            If (Me.onBeginPreknjizavanje_Preknjizi_SaPorukomDelegate Is Nothing) Then
                Me.onBeginPreknjizavanje_Preknjizi_SaPorukomDelegate = AddressOf Me.OnBeginPreknjizavanje_Preknjizi_SaPorukom
            End If
            If (Me.onEndPreknjizavanje_Preknjizi_SaPorukomDelegate Is Nothing) Then
                Me.onEndPreknjizavanje_Preknjizi_SaPorukomDelegate = AddressOf Me.OnEndPreknjizavanje_Preknjizi_SaPorukom
            End If
            If (Me.onPreknjizavanje_Preknjizi_SaPorukomCompletedDelegate Is Nothing) Then
                Me.onPreknjizavanje_Preknjizi_SaPorukomCompletedDelegate = AddressOf Me.OnPreknjizavanje_Preknjizi_SaPorukomCompleted
            End If
            ' The last operation's event-based entry point: like the others, it returns at once,
            ' and the result arrives only through Preknjizavanje_Preknjizi_SaPorukomCompleted.
            MyBase.InvokeAsync(Me.onBeginPreknjizavanje_Preknjizi_SaPorukomDelegate, New Object() {FirmaID}, Me.onEndPreknjizavanje_Preknjizi_SaPorukomDelegate, Me.onPreknjizavanje_Preknjizi_SaPorukomCompletedDelegate, userState)
        End Sub
        
    End Class
    
End Namespace
