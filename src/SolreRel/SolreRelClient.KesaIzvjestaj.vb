' Exposes a WCF service's report operations to client code, each returning a DataSet plus a
' message passed by reference. Each operation is offered in up to three forms. The synchronous
' form forwards straight to the base class Channel. The Begin/End pair forwards the
' asynchronous-pattern calls to the same channel. The event-based Async form goes through
' ClientBase.InvokeAsync, which calls a private OnBegin adapter to unpack an Object array into
' typed arguments, then OnEnd to pack the message and DataSet into a result array, then
' OnCompleted to raise the matching Completed event. The three adapter delegates are created on
' first use and kept on the instance, and the order of values in each Object array must match its
' adapter's indexes.
Option Strict On
Option Explicit On


Namespace SolreRel
    
    Partial Public Class SolreRelClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel)
        Implements LineWin.SolreRel.ISolreRel
        
        ''' <summary>
        ''' Starts the event-based call, with the Short flag and the message packed alongside the
        ''' period and identifiers; completion is reported through the completed delegate rather
        ''' than a return value, and userState travels unchanged to the event arguments.
        ''' </summary>
        Public Sub MIP1023_IzvjestajAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal Elektronski As Short, ByVal sMessage As String, ByVal userState As Object)
            ' Each of the three delegates is created once per client instance and reused by later
            ' calls, so repeated Async calls do not allocate new delegates.
            If (Me.onBeginMIP1023_IzvjestajDelegate Is Nothing) Then
                Me.onBeginMIP1023_IzvjestajDelegate = AddressOf Me.OnBeginMIP1023_Izvjestaj
            End If
            If (Me.onEndMIP1023_IzvjestajDelegate Is Nothing) Then
                Me.onEndMIP1023_IzvjestajDelegate = AddressOf Me.OnEndMIP1023_Izvjestaj
            End If
            If (Me.onMIP1023_IzvjestajCompletedDelegate Is Nothing) Then
                Me.onMIP1023_IzvjestajCompletedDelegate = AddressOf Me.OnMIP1023_IzvjestajCompleted
            End If
            ' The array order FirmaID, ZagID, Mjesec, Godina, Entitet, Elektronski, sMessage is
            ' the contract with the OnBegin adapter, which reads the values back by index;
            ' reordering one side without the other shifts every argument.
            MyBase.InvokeAsync(Me.onBeginMIP1023_IzvjestajDelegate, New Object() {FirmaID, ZagID, Mjesec, Godina, Entitet, Elektronski, sMessage}, Me.onEndMIP1023_IzvjestajDelegate, Me.onMIP1023_IzvjestajCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call on the calling thread; the service's returned message is written back into
        ''' the caller's sMessage variable through ByRef, and the DataSet is the function result.
        ''' </summary>
        Public Function PojedinacnaKesa_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByRef sMessage As String, ByVal Radnik As String, ByVal ObrJed As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.PojedinacnaKesa_Izvjestaj
            Return MyBase.Channel.PojedinacnaKesa_Izvjestaj(FirmaID, ZagID, Mjesec, Godina, Entitet, sMessage, Radnik, ObrJed)
        End Function
        
        ''' <summary>
        ''' Starts the request without blocking; the completed DataSet and message are obtained only
        ''' by passing the returned IAsyncResult to EndPojedinacnaKesa_Izvjestaj.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginPojedinacnaKesa_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByRef sMessage As String, ByVal Radnik As String, ByVal ObrJed As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginPojedinacnaKesa_Izvjestaj
            Return MyBase.Channel.BeginPojedinacnaKesa_Izvjestaj(FirmaID, ZagID, Mjesec, Godina, Entitet, sMessage, Radnik, ObrJed, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from the matching Begin call; sMessage is filled here, not
        ''' in Begin, because the reply exists only once the operation completes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndPojedinacnaKesa_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndPojedinacnaKesa_Izvjestaj
            Return MyBase.Channel.EndPojedinacnaKesa_Izvjestaj(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Adapter that InvokeAsync calls with the array built in the Async method. It converts
        ''' each slot back to its declared type in the same positional order and hands off to the
        ''' Begin method with InvokeAsync's own callback and state.
        ''' </summary>
        Private Function OnBeginPojedinacnaKesa_Izvjestaj(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Mjesec As Integer = CType(inValues(2),Integer)
            Dim Godina As Integer = CType(inValues(3),Integer)
            Dim Entitet As Integer = CType(inValues(4),Integer)
            ' For this operation the message is at index 5, after the four Integer values and
            ' before Radnik at 6 and ObrJed at 7; an eight-element array is required.
            Dim sMessage As String = CType(inValues(5),String)
            Dim Radnik As String = CType(inValues(6),String)
            Dim ObrJed As String = CType(inValues(7),String)
            ' The callback passed here belongs to InvokeAsync, so it, not user code, decides when
            ' OnEnd runs.
            Return Me.BeginPojedinacnaKesa_Izvjestaj(FirmaID, ZagID, Mjesec, Godina, Entitet, sMessage, Radnik, ObrJed, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completion adapter: calls End to collect both outputs and returns them as an array that
        ''' InvokeAsync stores as the event's Results.
        ''' </summary>
        Private Function OnEndPojedinacnaKesa_Izvjestaj(ByVal result As System.IAsyncResult) As Object()
            ' The local starts from the base class's default for String, which is Nothing, and is
            ' then overwritten by End through ByRef.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndPojedinacnaKesa_Izvjestaj(sMessage, result)
            ' Results layout is fixed at index 0 for the message and index 1 for the DataSet; the
            ' event-args type built in OnCompleted receives this array, so both sides must agree
            ' on the order.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Runs when InvokeAsync reports completion, with the state object carrying the results,
        ''' any error, and the cancel flag.
        ''' </summary>
        Private Sub OnPojedinacnaKesa_IzvjestajCompleted(ByVal state As Object)
            ' When no handler is attached, nothing is done, so the cast and the allocation of
            ' event arguments are skipped entirely.
            If (Not (Me.PojedinacnaKesa_IzvjestajCompletedEvent) Is Nothing) Then
                ' InvokeAsync supplies its own InvokeAsyncCompletedEventArgs as the state, so this
                ' cast matches the object the base class passes in.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                ' Error and Cancelled are forwarded rather than thrown, so a failed call surfaces
                ' to handlers through the event arguments instead of as an exception here.
                RaiseEvent PojedinacnaKesa_IzvjestajCompleted(Me, New PojedinacnaKesa_IzvjestajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState; handlers then cannot tell
        ''' concurrent calls of this operation apart by state.
        ''' </summary>
        Public Sub PojedinacnaKesa_IzvjestajAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal sMessage As String, ByVal Radnik As String, ByVal ObrJed As String)
            Me.PojedinacnaKesa_IzvjestajAsync(FirmaID, ZagID, Mjesec, Godina, Entitet, sMessage, Radnik, ObrJed, Nothing)
        End Sub
        
        ''' <summary>
        ''' Unlike the synchronous form, sMessage is ByVal here: the caller's variable is never
        ''' updated, and the returned message arrives only in the Completed event's results.
        ''' </summary>
        Public Sub PojedinacnaKesa_IzvjestajAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal sMessage As String, ByVal Radnik As String, ByVal ObrJed As String, ByVal userState As Object)
            If (Me.onBeginPojedinacnaKesa_IzvjestajDelegate Is Nothing) Then
                Me.onBeginPojedinacnaKesa_IzvjestajDelegate = AddressOf Me.OnBeginPojedinacnaKesa_Izvjestaj
            End If
            If (Me.onEndPojedinacnaKesa_IzvjestajDelegate Is Nothing) Then
                Me.onEndPojedinacnaKesa_IzvjestajDelegate = AddressOf Me.OnEndPojedinacnaKesa_Izvjestaj
            End If
            If (Me.onPojedinacnaKesa_IzvjestajCompletedDelegate Is Nothing) Then
                Me.onPojedinacnaKesa_IzvjestajCompletedDelegate = AddressOf Me.OnPojedinacnaKesa_IzvjestajCompleted
            End If
            ' Eight values in the order OnBeginPojedinacnaKesa_Izvjestaj reads them: FirmaID 0,
            ' ZagID 1, Mjesec 2, Godina 3, Entitet 4, sMessage 5, Radnik 6, ObrJed 7.
            MyBase.InvokeAsync(Me.onBeginPojedinacnaKesa_IzvjestajDelegate, New Object() {FirmaID, ZagID, Mjesec, Godina, Entitet, sMessage, Radnik, ObrJed}, Me.onEndPojedinacnaKesa_IzvjestajDelegate, Me.onPojedinacnaKesa_IzvjestajCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous form taking two Integer bounds, GodinaMjesecOd and GodinaMjesecDo, which are
        ''' passed to the service unchanged; no range check is done on the client side.
        ''' </summary>
        Public Function PojedinacnaKesaRadnik_Izvjestaj(ByVal FirmaID As String, ByVal Radnik As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.PojedinacnaKesaRadnik_Izvjestaj
            Return MyBase.Channel.PojedinacnaKesaRadnik_Izvjestaj(FirmaID, Radnik, GodinaMjesecOd, GodinaMjesecDo, sMessage)
        End Function
        
        ''' <summary>
        ''' Same non-blocking pattern as the other Begin methods; the result must be finished with
        ''' EndPojedinacnaKesaRadnik_Izvjestaj.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginPojedinacnaKesaRadnik_Izvjestaj(ByVal FirmaID As String, ByVal Radnik As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginPojedinacnaKesaRadnik_Izvjestaj
            Return MyBase.Channel.BeginPojedinacnaKesaRadnik_Izvjestaj(FirmaID, Radnik, GodinaMjesecOd, GodinaMjesecDo, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet and writes the reply message into sMessage for the IAsyncResult
        ''' issued by the matching Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndPojedinacnaKesaRadnik_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndPojedinacnaKesaRadnik_Izvjestaj
            Return MyBase.Channel.EndPojedinacnaKesaRadnik_Izvjestaj(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Five-slot layout: FirmaID 0, Radnik 1, the two Integer bounds at 2 and 3, and sMessage
        ''' at 4.
        ''' </summary>
        Private Function OnBeginPojedinacnaKesaRadnik_Izvjestaj(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Radnik As String = CType(inValues(1),String)
            Dim GodinaMjesecOd As Integer = CType(inValues(2),Integer)
            Dim GodinaMjesecDo As Integer = CType(inValues(3),Integer)
            ' If the array built in the Async method changes order, values land in the wrong
            ' parameters or the conversion throws, since CType works on whatever object sits at
            ' that index.
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginPojedinacnaKesaRadnik_Izvjestaj(FirmaID, Radnik, GodinaMjesecOd, GodinaMjesecDo, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same packing as the other OnEnd adapters, message first and DataSet second, so code that
        ''' reads Results can treat every operation in this class alike.
        ''' </summary>
        Private Function OnEndPojedinacnaKesaRadnik_Izvjestaj(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndPojedinacnaKesaRadnik_Izvjestaj(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PojedinacnaKesaRadnik_IzvjestajCompleted only when a handler exists, passing the
        ''' results array, error, cancel flag, and userState through.
        ''' </summary>
        Private Sub OnPojedinacnaKesaRadnik_IzvjestajCompleted(ByVal state As Object)
            If (Not (Me.PojedinacnaKesaRadnik_IzvjestajCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent PojedinacnaKesaRadnik_IzvjestajCompleted(Me, New PojedinacnaKesaRadnik_IzvjestajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; it delegates so that delegate setup lives in one place.
        ''' </summary>
        Public Sub PojedinacnaKesaRadnik_IzvjestajAsync(ByVal FirmaID As String, ByVal Radnik As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal sMessage As String)
            Me.PojedinacnaKesaRadnik_IzvjestajAsync(FirmaID, Radnik, GodinaMjesecOd, GodinaMjesecDo, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily caches the three delegates, then queues the call; completion comes back through
        ''' the event.
        ''' </summary>
        Public Sub PojedinacnaKesaRadnik_IzvjestajAsync(ByVal FirmaID As String, ByVal Radnik As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPojedinacnaKesaRadnik_IzvjestajDelegate Is Nothing) Then
                Me.onBeginPojedinacnaKesaRadnik_IzvjestajDelegate = AddressOf Me.OnBeginPojedinacnaKesaRadnik_Izvjestaj
            End If
            If (Me.onEndPojedinacnaKesaRadnik_IzvjestajDelegate Is Nothing) Then
                Me.onEndPojedinacnaKesaRadnik_IzvjestajDelegate = AddressOf Me.OnEndPojedinacnaKesaRadnik_Izvjestaj
            End If
            If (Me.onPojedinacnaKesaRadnik_IzvjestajCompletedDelegate Is Nothing) Then
                Me.onPojedinacnaKesaRadnik_IzvjestajCompletedDelegate = AddressOf Me.OnPojedinacnaKesaRadnik_IzvjestajCompleted
            End If
            ' Array order FirmaID, Radnik, GodinaMjesecOd, GodinaMjesecDo, sMessage matches
            ' indexes 0 to 4 in OnBeginPojedinacnaKesaRadnik_Izvjestaj.
            MyBase.InvokeAsync(Me.onBeginPojedinacnaKesaRadnik_IzvjestajDelegate, New Object() {FirmaID, Radnik, GodinaMjesecOd, GodinaMjesecDo, sMessage}, Me.onEndPojedinacnaKesaRadnik_IzvjestajDelegate, Me.onPojedinacnaKesaRadnik_IzvjestajCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Here month and year are Short rather than Integer, unlike the other operations in this
        ''' class, so callers holding Integer values must convert them before the call.
        ''' </summary>
        Public Function SpecifikacijaVlasnik_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal iMjesec As Short, ByVal iGodina As Short, ByVal ZaEntitetRadnika As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.SpecifikacijaVlasnik_Izvjestaj
            Return MyBase.Channel.SpecifikacijaVlasnik_Izvjestaj(FirmaID, ZagID, iMjesec, iGodina, ZaEntitetRadnika, sMessage)
        End Function
        
        ''' <summary>
        ''' Non-blocking form; the Short parameters are forwarded as they are.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginSpecifikacijaVlasnik_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal iMjesec As Short, ByVal iGodina As Short, ByVal ZaEntitetRadnika As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginSpecifikacijaVlasnik_Izvjestaj
            Return MyBase.Channel.BeginSpecifikacijaVlasnik_Izvjestaj(FirmaID, ZagID, iMjesec, iGodina, ZaEntitetRadnika, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call started by BeginSpecifikacijaVlasnik_Izvjestaj and delivers the reply
        ''' message through ByRef.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndSpecifikacijaVlasnik_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndSpecifikacijaVlasnik_Izvjestaj
            Return MyBase.Channel.EndSpecifikacijaVlasnik_Izvjestaj(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks six slots, reading index 2 and 3 as Short to match the boxed Short values placed
        ''' there by the Async method.
        ''' </summary>
        Private Function OnBeginSpecifikacijaVlasnik_Izvjestaj(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            ' CType to Short also converts other numeric boxes, so an Integer 13 placed here
            ' becomes Short 13, but a value above 32767 throws an overflow error.
            Dim iMjesec As Short = CType(inValues(2),Short)
            Dim iGodina As Short = CType(inValues(3),Short)
            Dim ZaEntitetRadnika As Integer = CType(inValues(4),Integer)
            Dim sMessage As String = CType(inValues(5),String)
            ' Passes the unpacked arguments plus InvokeAsync's callback and state into the Begin
            ' method.
            Return Me.BeginSpecifikacijaVlasnik_Izvjestaj(FirmaID, ZagID, iMjesec, iGodina, ZaEntitetRadnika, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the message and DataSet from End and orders them message first, DataSet second
        ''' for the Completed event.
        ''' </summary>
        Private Function OnEndSpecifikacijaVlasnik_Izvjestaj(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndSpecifikacijaVlasnik_Izvjestaj(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Forwards InvokeAsync's completion data into
        ''' SpecifikacijaVlasnik_IzvjestajCompletedEventArgs when a handler is attached.
        ''' </summary>
        Private Sub OnSpecifikacijaVlasnik_IzvjestajCompleted(ByVal state As Object)
            If (Not (Me.SpecifikacijaVlasnik_IzvjestajCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent SpecifikacijaVlasnik_IzvjestajCompleted(Me, New SpecifikacijaVlasnik_IzvjestajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload supplying Nothing for userState.
        ''' </summary>
        Public Sub SpecifikacijaVlasnik_IzvjestajAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal iMjesec As Short, ByVal iGodina As Short, ByVal ZaEntitetRadnika As Integer, ByVal sMessage As String)
            Me.SpecifikacijaVlasnik_IzvjestajAsync(FirmaID, ZagID, iMjesec, iGodina, ZaEntitetRadnika, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on first use, then starts the call through the base class.
        ''' </summary>
        Public Sub SpecifikacijaVlasnik_IzvjestajAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal iMjesec As Short, ByVal iGodina As Short, ByVal ZaEntitetRadnika As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginSpecifikacijaVlasnik_IzvjestajDelegate Is Nothing) Then
                Me.onBeginSpecifikacijaVlasnik_IzvjestajDelegate = AddressOf Me.OnBeginSpecifikacijaVlasnik_Izvjestaj
            End If
            If (Me.onEndSpecifikacijaVlasnik_IzvjestajDelegate Is Nothing) Then
                Me.onEndSpecifikacijaVlasnik_IzvjestajDelegate = AddressOf Me.OnEndSpecifikacijaVlasnik_Izvjestaj
            End If
            If (Me.onSpecifikacijaVlasnik_IzvjestajCompletedDelegate Is Nothing) Then
                Me.onSpecifikacijaVlasnik_IzvjestajCompletedDelegate = AddressOf Me.OnSpecifikacijaVlasnik_IzvjestajCompleted
            End If
            ' Order FirmaID, ZagID, iMjesec, iGodina, ZaEntitetRadnika, sMessage gives indexes 0
            ' to 5 as read by OnBeginSpecifikacijaVlasnik_Izvjestaj; the Short arguments are boxed
            ' as Short here.
            MyBase.InvokeAsync(Me.onBeginSpecifikacijaVlasnik_IzvjestajDelegate, New Object() {FirmaID, ZagID, iMjesec, iGodina, ZaEntitetRadnika, sMessage}, Me.onEndSpecifikacijaVlasnik_IzvjestajDelegate, Me.onSpecifikacijaVlasnik_IzvjestajCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous form with the same parameter shape as PojedinacnaKesa_Izvjestaj minus Radnik
        ''' and ObrJed; the reply message overwrites the caller's sMessage.
        ''' </summary>
        Public Function ZbirnaKesa_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.ZbirnaKesa_Izvjestaj
            Return MyBase.Channel.ZbirnaKesa_Izvjestaj(FirmaID, ZagID, Mjesec, Godina, Entitet, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking; pair it with EndZbirnaKesa_Izvjestaj on the returned
        ''' IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginZbirnaKesa_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginZbirnaKesa_Izvjestaj
            Return MyBase.Channel.BeginZbirnaKesa_Izvjestaj(FirmaID, ZagID, Mjesec, Godina, Entitet, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Fills sMessage and returns the DataSet once the asynchronous call has completed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndZbirnaKesa_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndZbirnaKesa_Izvjestaj
            Return MyBase.Channel.EndZbirnaKesa_Izvjestaj(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Six-slot unpacking with sMessage last at index 5, matching the array built in
        ''' ZbirnaKesa_IzvjestajAsync.
        ''' </summary>
        Private Function OnBeginZbirnaKesa_Izvjestaj(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Mjesec As Integer = CType(inValues(2),Integer)
            Dim Godina As Integer = CType(inValues(3),Integer)
            Dim Entitet As Integer = CType(inValues(4),Integer)
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginZbirnaKesa_Izvjestaj(FirmaID, ZagID, Mjesec, Godina, Entitet, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Results array is message at 0 and DataSet at 1, as in every other operation here.
        ''' </summary>
        Private Function OnEndZbirnaKesa_Izvjestaj(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndZbirnaKesa_Izvjestaj(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises ZbirnaKesa_IzvjestajCompleted only when a handler is attached; errors reach
        ''' handlers through e.Error.
        ''' </summary>
        Private Sub OnZbirnaKesa_IzvjestajCompleted(ByVal state As Object)
            If (Not (Me.ZbirnaKesa_IzvjestajCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent ZbirnaKesa_IzvjestajCompleted(Me, New ZbirnaKesa_IzvjestajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; forwards Nothing.
        ''' </summary>
        Public Sub ZbirnaKesa_IzvjestajAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal sMessage As String)
            Me.ZbirnaKesa_IzvjestajAsync(FirmaID, ZagID, Mjesec, Godina, Entitet, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' sMessage is sent by value; the updated message is read from the Completed event, not
        ''' from this argument.
        ''' </summary>
        Public Sub ZbirnaKesa_IzvjestajAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginZbirnaKesa_IzvjestajDelegate Is Nothing) Then
                Me.onBeginZbirnaKesa_IzvjestajDelegate = AddressOf Me.OnBeginZbirnaKesa_Izvjestaj
            End If
            If (Me.onEndZbirnaKesa_IzvjestajDelegate Is Nothing) Then
                Me.onEndZbirnaKesa_IzvjestajDelegate = AddressOf Me.OnEndZbirnaKesa_Izvjestaj
            End If
            If (Me.onZbirnaKesa_IzvjestajCompletedDelegate Is Nothing) Then
                Me.onZbirnaKesa_IzvjestajCompletedDelegate = AddressOf Me.OnZbirnaKesa_IzvjestajCompleted
            End If
            ' Array order FirmaID, ZagID, Mjesec, Godina, Entitet, sMessage must stay aligned with
            ' indexes 0 to 5 in OnBeginZbirnaKesa_Izvjestaj.
            MyBase.InvokeAsync(Me.onBeginZbirnaKesa_IzvjestajDelegate, New Object() {FirmaID, ZagID, Mjesec, Godina, Entitet, sMessage}, Me.onEndZbirnaKesa_IzvjestajDelegate, Me.onZbirnaKesa_IzvjestajCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes a Boolean and an ObrJed string before sMessage, so sMessage is the last parameter
        ''' here rather than sitting between the period and other filters.
        ''' </summary>
        Public Function DoprinosiNalozi_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal ZdrZbirno As Boolean, ByVal ObrJed As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.DoprinosiNalozi_Izvjestaj
            Return MyBase.Channel.DoprinosiNalozi_Izvjestaj(FirmaID, ZagID, Mjesec, Godina, Entitet, ZdrZbirno, ObrJed, sMessage)
        End Function
        
        ''' <summary>
        ''' Non-blocking form forwarding the Boolean and string arguments unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginDoprinosiNalozi_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal ZdrZbirno As Boolean, ByVal ObrJed As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginDoprinosiNalozi_Izvjestaj
            Return MyBase.Channel.BeginDoprinosiNalozi_Izvjestaj(FirmaID, ZagID, Mjesec, Godina, Entitet, ZdrZbirno, ObrJed, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call and delivers the reply message through ByRef.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndDoprinosiNalozi_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndDoprinosiNalozi_Izvjestaj
            Return MyBase.Channel.EndDoprinosiNalozi_Izvjestaj(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Eight slots: the Boolean at 5, ObrJed at 6, and sMessage at 7, the reverse of
        ''' PojedinacnaKesa where sMessage precedes the trailing strings.
        ''' </summary>
        Private Function OnBeginDoprinosiNalozi_Izvjestaj(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Mjesec As Integer = CType(inValues(2),Integer)
            Dim Godina As Integer = CType(inValues(3),Integer)
            Dim Entitet As Integer = CType(inValues(4),Integer)
            ' CType to Boolean accepts a boxed Boolean and also converts numeric boxes, where zero
            ' becomes False and any other value True.
            Dim ZdrZbirno As Boolean = CType(inValues(5),Boolean)
            Dim ObrJed As String = CType(inValues(6),String)
            Dim sMessage As String = CType(inValues(7),String)
            Return Me.BeginDoprinosiNalozi_Izvjestaj(FirmaID, ZagID, Mjesec, Godina, Entitet, ZdrZbirno, ObrJed, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the reply message and DataSet for the event, message first.
        ''' </summary>
        Private Function OnEndDoprinosiNalozi_Izvjestaj(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndDoprinosiNalozi_Izvjestaj(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises DoprinosiNalozi_IzvjestajCompleted with the results, error, cancel flag, and
        ''' userState only when a handler is attached.
        ''' </summary>
        Private Sub OnDoprinosiNalozi_IzvjestajCompleted(ByVal state As Object)
            If (Not (Me.DoprinosiNalozi_IzvjestajCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent DoprinosiNalozi_IzvjestajCompleted(Me, New DoprinosiNalozi_IzvjestajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; forwards Nothing.
        ''' </summary>
        Public Sub DoprinosiNalozi_IzvjestajAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal ZdrZbirno As Boolean, ByVal ObrJed As String, ByVal sMessage As String)
            Me.DoprinosiNalozi_IzvjestajAsync(FirmaID, ZagID, Mjesec, Godina, Entitet, ZdrZbirno, ObrJed, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegates on first use, then queues the call; the caller's sMessage is not
        ''' updated by this path.
        ''' </summary>
        Public Sub DoprinosiNalozi_IzvjestajAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal ZdrZbirno As Boolean, ByVal ObrJed As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginDoprinosiNalozi_IzvjestajDelegate Is Nothing) Then
                Me.onBeginDoprinosiNalozi_IzvjestajDelegate = AddressOf Me.OnBeginDoprinosiNalozi_Izvjestaj
            End If
            If (Me.onEndDoprinosiNalozi_IzvjestajDelegate Is Nothing) Then
                Me.onEndDoprinosiNalozi_IzvjestajDelegate = AddressOf Me.OnEndDoprinosiNalozi_Izvjestaj
            End If
            If (Me.onDoprinosiNalozi_IzvjestajCompletedDelegate Is Nothing) Then
                Me.onDoprinosiNalozi_IzvjestajCompletedDelegate = AddressOf Me.OnDoprinosiNalozi_IzvjestajCompleted
            End If
            ' Order FirmaID, ZagID, Mjesec, Godina, Entitet, ZdrZbirno, ObrJed, sMessage matches
            ' indexes 0 to 7 in OnBeginDoprinosiNalozi_Izvjestaj.
            MyBase.InvokeAsync(Me.onBeginDoprinosiNalozi_IzvjestajDelegate, New Object() {FirmaID, ZagID, Mjesec, Godina, Entitet, ZdrZbirno, ObrJed, sMessage}, Me.onEndDoprinosiNalozi_IzvjestajDelegate, Me.onDoprinosiNalozi_IzvjestajCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous form taking a string filter and a Short flag before sMessage; both are
        ''' passed to the service unchanged, and no validation is done here.
        ''' </summary>
        Public Function MjestoIsplate_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal ObrJed_PraznoSvi As String, ByVal isZbirno As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.MjestoIsplate_Izvjestaj
            Return MyBase.Channel.MjestoIsplate_Izvjestaj(FirmaID, ZagID, Mjesec, Godina, Entitet, ObrJed_PraznoSvi, isZbirno, sMessage)
        End Function
        
        ''' <summary>
        ''' Non-blocking form; finish it with EndMjestoIsplate_Izvjestaj.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginMjestoIsplate_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal ObrJed_PraznoSvi As String, ByVal isZbirno As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginMjestoIsplate_Izvjestaj
            Return MyBase.Channel.BeginMjestoIsplate_Izvjestaj(FirmaID, ZagID, Mjesec, Godina, Entitet, ObrJed_PraznoSvi, isZbirno, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet and writes the reply message into sMessage for the matching
        ''' IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndMjestoIsplate_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndMjestoIsplate_Izvjestaj
            Return MyBase.Channel.EndMjestoIsplate_Izvjestaj(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks eight slots, with the string filter at 5, the Short flag at 6, and sMessage at
        ''' 7.
        ''' </summary>
        Private Function OnBeginMjestoIsplate_Izvjestaj(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Mjesec As Integer = CType(inValues(2),Integer)
            Dim Godina As Integer = CType(inValues(3),Integer)
            Dim Entitet As Integer = CType(inValues(4),Integer)
            Dim ObrJed_PraznoSvi As String = CType(inValues(5),String)
            ' The flag is read as Short, so whatever builds this array must place a value that
            ' fits Short at index 6, otherwise the conversion throws.
            Dim isZbirno As Short = CType(inValues(6),Short)
            Dim sMessage As String = CType(inValues(7),String)
            Return Me.BeginMjestoIsplate_Izvjestaj(FirmaID, ZagID, Mjesec, Godina, Entitet, ObrJed_PraznoSvi, isZbirno, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Message at index 0 and DataSet at index 1 in the results passed to
        ''' MjestoIsplate_IzvjestajCompletedEventArgs.
        ''' </summary>
        Private Function OnEndMjestoIsplate_Izvjestaj(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndMjestoIsplate_Izvjestaj(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Used as the completed callback of InvokeAsync for this operation, and does nothing when
        ''' no handler is attached.
        ''' </summary>
        Private Sub OnMjestoIsplate_IzvjestajCompleted(ByVal state As Object)
            If (Not (Me.MjestoIsplate_IzvjestajCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                ' The event arguments carry e.UserState unchanged, which lets a handler match a
                ' completion to the call that started it.
                RaiseEvent MjestoIsplate_IzvjestajCompleted(Me, New MjestoIsplate_IzvjestajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
