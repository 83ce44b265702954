' Forwards each operation of the ISolreRel contract to the remote service through the channel that
' ClientBase holds. Each operation offers a blocking call, a Begin/End pair over the channel's
' asynchronous form, and an event-based Async method. The Async path runs in a fixed order: the
' public Async method boxes its arguments into an Object array and hands three delegates to
' InvokeAsync. OnBegin then unboxes that array by position and starts the call, OnEnd finishes it
' and boxes the outputs, and OnCompleted raises the matching Completed event. The three delegates
' are created on first use and kept on the instance for later calls.
Option Strict On
Option Explicit On


Namespace SolreRel
    
    Partial Public Class SolreRelClient
        Inherits System.ServiceModel.ClientBase(Of SolreRel.ISolreRel)
        Implements SolreRel.ISolreRel
        
        ''' <summary>
        ''' Unpacks the array built by TekstilniPreracunAsync by position, so indexes 0 to 3 must
        ''' keep that array's order, or values reach the wrong parameters or fail conversion.
        ''' Callback and asyncState come from InvokeAsync and are passed on unchanged, so that it
        ''' can later call OnEndTekstilniPreracun with the same IAsyncResult.
        ''' </summary>
        Private Function OnBeginTekstilniPreracun(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim ProsljedjenaOsnovica As Decimal = CType(inValues(2),Decimal)
            Dim ObrJed As String = CType(inValues(3),String)
            Return Me.BeginTekstilniPreracun(FirmaID, ZagID, ProsljedjenaOsnovica, ObrJed, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call started in OnBeginTekstilniPreracun and wraps its one String result
        ''' in a one-element array, which InvokeAsync hands on as Results. An exception thrown here
        ''' is caught by InvokeAsync and reported through Error instead of reaching the caller.
        ''' </summary>
        Private Function OnEndTekstilniPreracun(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndTekstilniPreracun(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' InvokeAsync calls this with the InvokeAsyncCompletedEventArgs it built as state. With no
        ''' handler attached, the outcome, including any error, is dropped without notice. Otherwise
        ''' Results, Error, Cancelled and UserState are copied into the operation's own event-args
        ''' type, so a handler should check Error before reading the result.
        ''' </summary>
        Private Sub OnTekstilniPreracunCompleted(ByVal state As Object)
            If (Not (Me.TekstilniPreracunCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent TekstilniPreracunCompleted(Me, New TekstilniPreracunCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with Nothing as user state, so handlers cannot tell overlapping calls
        ''' apart by UserState.
        ''' </summary>
        Public Overloads Sub TekstilniPreracunAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal ProsljedjenaOsnovica As Decimal, ByVal ObrJed As String)
            Me.TekstilniPreracunAsync(FirmaID, ZagID, ProsljedjenaOsnovica, ObrJed, Nothing)
        End Sub
        
        Public Overloads Sub TekstilniPreracunAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal ProsljedjenaOsnovica As Decimal, ByVal ObrJed As String, ByVal userState As Object)
            ' The begin, end and completed delegates are built on the first call and reused by
            ' every later call on this client instance.
            If (Me.onBeginTekstilniPreracunDelegate Is Nothing) Then
                Me.onBeginTekstilniPreracunDelegate = AddressOf Me.OnBeginTekstilniPreracun
            End If
            If (Me.onEndTekstilniPreracunDelegate Is Nothing) Then
                Me.onEndTekstilniPreracunDelegate = AddressOf Me.OnEndTekstilniPreracun
            End If
            If (Me.onTekstilniPreracunCompletedDelegate Is Nothing) Then
                Me.onTekstilniPreracunCompletedDelegate = AddressOf Me.OnTekstilniPreracunCompleted
            End If
            ' Returns at once. The arguments travel boxed in this array, whose order
            ' OnBeginTekstilniPreracun relies on, and the result arrives later through the
            ' TekstilniPreracunCompleted event.
            Me.InvokeAsync(Me.onBeginTekstilniPreracunDelegate, New Object() {FirmaID, ZagID, ProsljedjenaOsnovica, ObrJed}, Me.onEndTekstilniPreracunDelegate, Me.onTekstilniPreracunCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks until the service replies. sMessage is sent to the service and, being ByRef,
        ''' comes back with the text the service returns alongside the Boolean. A communication
        ''' failure surfaces as an exception from the channel call, not as False.
        ''' </summary>
        Public Function BrisiObracun(ByVal FirmaID As String, ByVal ObracunID As Integer, ByRef sMessage As String) As Boolean Implements SolreRel.ISolreRel.BrisiObracun
            Return MyBase.Channel.BrisiObracun(FirmaID, ObracunID, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call on the channel. sMessage is ByRef only to match the contract signature;
        ''' its returned text is read through EndBrisiObracun, not from this call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBrisiObracun(ByVal FirmaID As String, ByVal ObracunID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements SolreRel.ISolreRel.BeginBrisiObracun
            Return MyBase.Channel.BeginBrisiObracun(FirmaID, ObracunID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by BeginBrisiObracun. It waits if the call has
        ''' not finished, then fills sMessage with the service's text and returns the Boolean
        ''' result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndBrisiObracun(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements SolreRel.ISolreRel.EndBrisiObracun
            Return MyBase.Channel.EndBrisiObracun(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unboxes FirmaID, ObracunID and sMessage in the order BrisiObracunAsync packed them. This
        ''' local sMessage only carries input to the service; the output copy is read in
        ''' OnEndBrisiObracun.
        ''' </summary>
        Private Function OnBeginBrisiObracun(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ObracunID As Integer = CType(inValues(1),Integer)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginBrisiObracun(FirmaID, ObracunID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage starts from the default String value so it is assigned before being passed
        ''' ByRef, and after EndBrisiObracun it holds the service's text. The array puts the message
        ''' at index 0 and the Boolean at index 1. BrisiObracunCompletedEventArgs receives this
        ''' array, so the order must not change.
        ''' </summary>
        Private Function OnEndBrisiObracun(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Boolean = Me.EndBrisiObracun(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises BrisiObracunCompleted only when a handler is attached. The two-element results
        ''' array is passed through together with Error, Cancelled and UserState from InvokeAsync.
        ''' </summary>
        Private Sub OnBrisiObracunCompleted(ByVal state As Object)
            If (Not (Me.BrisiObracunCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent BrisiObracunCompleted(Me, New BrisiObracunCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the delete with no user state. Here sMessage is input only, and the reply text
        ''' arrives in the event's results.
        ''' </summary>
        Public Overloads Sub BrisiObracunAsync(ByVal FirmaID As String, ByVal ObracunID As Integer, ByVal sMessage As String)
            Me.BrisiObracunAsync(FirmaID, ObracunID, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub BrisiObracunAsync(ByVal FirmaID As String, ByVal ObracunID As Integer, ByVal sMessage As String, ByVal userState As Object)
            ' The three stage delegates are created once per client and then reused.
            If (Me.onBeginBrisiObracunDelegate Is Nothing) Then
                Me.onBeginBrisiObracunDelegate = AddressOf Me.OnBeginBrisiObracun
            End If
            If (Me.onEndBrisiObracunDelegate Is Nothing) Then
                Me.onEndBrisiObracunDelegate = AddressOf Me.OnEndBrisiObracun
            End If
            If (Me.onBrisiObracunCompletedDelegate Is Nothing) Then
                Me.onBrisiObracunCompletedDelegate = AddressOf Me.OnBrisiObracunCompleted
            End If
            ' InvokeAsync runs OnBeginBrisiObracun with this array, then OnEndBrisiObracun when
            ' the call ends. It then posts OnBrisiObracunCompleted through the AsyncOperation it
            ' created at the start, so a call begun on a UI thread raises its event on that
            ' thread.
            Me.InvokeAsync(Me.onBeginBrisiObracunDelegate, New Object() {FirmaID, ObracunID, sMessage}, Me.onEndBrisiObracunDelegate, Me.onBrisiObracunCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking check with no text output, so the Boolean alone carries the answer. Godina and
        ''' Entitet are Short while Mjesec, Dio and IDZaglavlja are Integer, and the same types flow
        ''' through the Async path.
        ''' </summary>
        Public Function DaLiPostojiObracun(ByVal FirmaID As String, ByVal Mjesec As Integer, ByVal Godina As Short, ByVal Dio As Integer, ByVal Entitet As Short, ByVal IDZaglavlja As Integer) As Boolean Implements SolreRel.ISolreRel.DaLiPostojiObracun
            Return MyBase.Channel.DaLiPostojiObracun(FirmaID, Mjesec, Godina, Dio, Entitet, IDZaglavlja)
        End Function
        
        ''' <summary>
        ''' Starts the check; its answer can only be read by passing the returned IAsyncResult to
        ''' EndDaLiPostojiObracun.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDaLiPostojiObracun(ByVal FirmaID As String, ByVal Mjesec As Integer, ByVal Godina As Short, ByVal Dio As Integer, ByVal Entitet As Short, ByVal IDZaglavlja As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements SolreRel.ISolreRel.BeginDaLiPostojiObracun
            Return MyBase.Channel.BeginDaLiPostojiObracun(FirmaID, Mjesec, Godina, Dio, Entitet, IDZaglavlja, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call started by BeginDaLiPostojiObracun finishes, then returns its
        ''' Boolean.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDaLiPostojiObracun(ByVal result As System.IAsyncResult) As Boolean Implements SolreRel.ISolreRel.EndDaLiPostojiObracun
            Return MyBase.Channel.EndDaLiPostojiObracun(result)
        End Function
        
        ''' <summary>
        ''' Six values are unboxed by position 0 to 5. Index 2 and index 4 are converted to Short
        ''' because DaLiPostojiObracunAsync boxed Short parameters there; for example, a boxed Short
        ''' 3 at index 4 becomes Entitet = 3.
        ''' </summary>
        Private Function OnBeginDaLiPostojiObracun(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Mjesec As Integer = CType(inValues(1),Integer)
            Dim Godina As Short = CType(inValues(2),Short)
            Dim Dio As Integer = CType(inValues(3),Integer)
            Dim Entitet As Short = CType(inValues(4),Short)
            Dim IDZaglavlja As Integer = CType(inValues(5),Integer)
            Return Me.BeginDaLiPostojiObracun(FirmaID, Mjesec, Godina, Dio, Entitet, IDZaglavlja, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' With no ByRef output, the results array holds only the Boolean at index 0, unlike the
        ''' two-element arrays of the operations that also return sMessage.
        ''' </summary>
        Private Function OnEndDaLiPostojiObracun(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndDaLiPostojiObracun(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Skips the event when nobody listens; otherwise wraps the completion data into
        ''' DaLiPostojiObracunCompletedEventArgs.
        ''' </summary>
        Private Sub OnDaLiPostojiObracunCompleted(ByVal state As Object)
            If (Not (Me.DaLiPostojiObracunCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent DaLiPostojiObracunCompleted(Me, New DaLiPostojiObracunCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the check with Nothing as user state.
        ''' </summary>
        Public Overloads Sub DaLiPostojiObracunAsync(ByVal FirmaID As String, ByVal Mjesec As Integer, ByVal Godina As Short, ByVal Dio As Integer, ByVal Entitet As Short, ByVal IDZaglavlja As Integer)
            Me.DaLiPostojiObracunAsync(FirmaID, Mjesec, Godina, Dio, Entitet, IDZaglavlja, Nothing)
        End Sub
        
        Public Overloads Sub DaLiPostojiObracunAsync(ByVal FirmaID As String, ByVal Mjesec As Integer, ByVal Godina As Short, ByVal Dio As Integer, ByVal Entitet As Short, ByVal IDZaglavlja As Integer, ByVal userState As Object)
            ' Delegates are built lazily and cached on the instance, as for the other operations.
            If (Me.onBeginDaLiPostojiObracunDelegate Is Nothing) Then
                Me.onBeginDaLiPostojiObracunDelegate = AddressOf Me.OnBeginDaLiPostojiObracun
            End If
            If (Me.onEndDaLiPostojiObracunDelegate Is Nothing) Then
                Me.onEndDaLiPostojiObracunDelegate = AddressOf Me.OnEndDaLiPostojiObracun
            End If
            If (Me.onDaLiPostojiObracunCompletedDelegate Is Nothing) Then
                Me.onDaLiPostojiObracunCompletedDelegate = AddressOf Me.OnDaLiPostojiObracunCompleted
            End If
            ' The order of this array is the only link between these arguments and the parameters
            ' unpacked in OnBeginDaLiPostojiObracun.
            Me.InvokeAsync(Me.onBeginDaLiPostojiObracunDelegate, New Object() {FirmaID, Mjesec, Godina, Dio, Entitet, IDZaglavlja}, Me.onEndDaLiPostojiObracunDelegate, Me.onDaLiPostojiObracunCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends the DataSet together with the isNew flag. The blocking call returns the Boolean
        ''' result and the service's text through sMessage.
        ''' </summary>
        Public Function SnimiStavku(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String) As Boolean Implements SolreRel.ISolreRel.SnimiStavku
            Return MyBase.Channel.SnimiStavku(FirmaID, xDS, isNew, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the save. xDS and isNew are sent now, and the output text is collected by
        ''' EndSnimiStavku.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimiStavku(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements SolreRel.ISolreRel.BeginSnimiStavku
            Return MyBase.Channel.BeginSnimiStavku(FirmaID, xDS, isNew, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult from BeginSnimiStavku and overwrites sMessage with the service's
        ''' text.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimiStavku(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements SolreRel.ISolreRel.EndSnimiStavku
            Return MyBase.Channel.EndSnimiStavku(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index 1 holds the same DataSet reference the caller gave SnimiStavkuAsync. The cast only
        ''' checks its type and does not copy it. Index 2 is the boxed isNew flag.
        ''' </summary>
        Private Function OnBeginSnimiStavku(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xDS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Dim isNew As Boolean = CType(inValues(2),Boolean)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginSnimiStavku(FirmaID, xDS, isNew, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same shape as the other operations with a ByRef message: text at index 0, Boolean at
        ''' index 1.
        ''' </summary>
        Private Function OnEndSnimiStavku(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Boolean = Me.EndSnimiStavku(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises SnimiStavkuCompleted only when a handler is attached; otherwise the result and
        ''' any error are discarded.
        ''' </summary>
        Private Sub OnSnimiStavkuCompleted(ByVal state As Object)
            If (Not (Me.SnimiStavkuCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent SnimiStavkuCompleted(Me, New SnimiStavkuCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the save with no user state.
        ''' </summary>
        Public Overloads Sub SnimiStavkuAsync(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal sMessage As String)
            Me.SnimiStavkuAsync(FirmaID, xDS, isNew, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub SnimiStavkuAsync(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal sMessage As String, ByVal userState As Object)
            ' The three delegates are created on the first call and reused afterwards.
            If (Me.onBeginSnimiStavkuDelegate Is Nothing) Then
                Me.onBeginSnimiStavkuDelegate = AddressOf Me.OnBeginSnimiStavku
            End If
            If (Me.onEndSnimiStavkuDelegate Is Nothing) Then
                Me.onEndSnimiStavkuDelegate = AddressOf Me.OnEndSnimiStavku
            End If
            If (Me.onSnimiStavkuCompletedDelegate Is Nothing) Then
                Me.onSnimiStavkuCompletedDelegate = AddressOf Me.OnSnimiStavkuCompleted
            End If
            ' The DataSet is boxed here as a reference, and the Boolean isNew is boxed here and
            ' unboxed at index 2 in OnBeginSnimiStavku.
            Me.InvokeAsync(Me.onBeginSnimiStavkuDelegate, New Object() {FirmaID, xDS, isNew, sMessage}, Me.onEndSnimiStavkuDelegate, Me.onSnimiStavkuCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' ZaZagID and StaID are both Integer, so their order matters. Swapping them still compiles
        ''' and sends the two values reversed to the service.
        ''' </summary>
        Public Function BrisiStavku(ByVal FirmaID As String, ByVal ZaZagID As Integer, ByVal StaID As Integer, ByRef sMessage As String) As Boolean Implements SolreRel.ISolreRel.BrisiStavku
            Return MyBase.Channel.BrisiStavku(FirmaID, ZaZagID, StaID, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the delete; the output text is read by EndBrisiStavku.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBrisiStavku(ByVal FirmaID As String, ByVal ZaZagID As Integer, ByVal StaID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements SolreRel.ISolreRel.BeginBrisiStavku
            Return MyBase.Channel.BeginBrisiStavku(FirmaID, ZaZagID, StaID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Needs the IAsyncResult from BeginBrisiStavku, and fills sMessage once the call
        ''' completes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndBrisiStavku(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements SolreRel.ISolreRel.EndBrisiStavku
            Return MyBase.Channel.EndBrisiStavku(sMessage, result)
        End Function
        
        ''' <summary>
        ''' ZaZagID is index 1 and StaID is index 2. Since both are Integer, a swap in
        ''' BrisiStavkuAsync's array would pass every conversion; for example, packing {firm, 7, 15}
        ''' gives ZaZagID 7 and StaID 15.
        ''' </summary>
        Private Function OnBeginBrisiStavku(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZaZagID As Integer = CType(inValues(1),Integer)
            Dim StaID As Integer = CType(inValues(2),Integer)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginBrisiStavku(FirmaID, ZaZagID, StaID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the message at index 0 and the Boolean at index 1 for
        ''' BrisiStavkuCompletedEventArgs.
        ''' </summary>
        Private Function OnEndBrisiStavku(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Boolean = Me.EndBrisiStavku(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises BrisiStavkuCompleted only with a handler attached.
        ''' </summary>
        Private Sub OnBrisiStavkuCompleted(ByVal state As Object)
            If (Not (Me.BrisiStavkuCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent BrisiStavkuCompleted(Me, New BrisiStavkuCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the delete with Nothing as user state.
        ''' </summary>
        Public Overloads Sub BrisiStavkuAsync(ByVal FirmaID As String, ByVal ZaZagID As Integer, ByVal StaID As Integer, ByVal sMessage As String)
            Me.BrisiStavkuAsync(FirmaID, ZaZagID, StaID, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub BrisiStavkuAsync(ByVal FirmaID As String, ByVal ZaZagID As Integer, ByVal StaID As Integer, ByVal sMessage As String, ByVal userState As Object)
            ' Delegates are built on first use and kept for later calls.
            If (Me.onBeginBrisiStavkuDelegate Is Nothing) Then
                Me.onBeginBrisiStavkuDelegate = AddressOf Me.OnBeginBrisiStavku
            End If
            If (Me.onEndBrisiStavkuDelegate Is Nothing) Then
                Me.onEndBrisiStavkuDelegate = AddressOf Me.OnEndBrisiStavku
            End If
            If (Me.onBrisiStavkuCompletedDelegate Is Nothing) Then
                Me.onBrisiStavkuCompletedDelegate = AddressOf Me.OnBrisiStavkuCompleted
            End If
            ' Array order here must match the indexes read in OnBeginBrisiStavku.
            Me.InvokeAsync(Me.onBeginBrisiStavkuDelegate, New Object() {FirmaID, ZaZagID, StaID, sMessage}, Me.onEndBrisiStavkuDelegate, Me.onBrisiStavkuCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' xNizRadnika is one String passed through as is, and this client neither splits nor
        ''' checks it. Godina_NoviObracun is Short, so no value above 32767 can be passed.
        ''' </summary>
        Public Function DodajRadnikeObracunu(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal xNizRadnika As String, ByVal Godina_NoviObracun As Short, ByRef sMessage As String) As Boolean Implements SolreRel.ISolreRel.DodajRadnikeObracunu
            Return MyBase.Channel.DodajRadnikeObracunu(FirmaID, uZagID, xNizRadnika, Godina_NoviObracun, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call; the output message is delivered only by EndDodajRadnikeObracunu.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDodajRadnikeObracunu(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal xNizRadnika As String, ByVal Godina_NoviObracun As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements SolreRel.ISolreRel.BeginDodajRadnikeObracunu
            Return MyBase.Channel.BeginDodajRadnikeObracunu(FirmaID, uZagID, xNizRadnika, Godina_NoviObracun, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult from BeginDodajRadnikeObracunu, waits if needed, and sets
        ''' sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDodajRadnikeObracunu(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements SolreRel.ISolreRel.EndDodajRadnikeObracunu
            Return MyBase.Channel.EndDodajRadnikeObracunu(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Five values unboxed by position. Index 3 becomes Short and index 2 stays the whole
        ''' String; index 4 is the message, sent as input only.
        ''' </summary>
        Private Function OnBeginDodajRadnikeObracunu(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim uZagID As Integer = CType(inValues(1),Integer)
            Dim xNizRadnika As String = CType(inValues(2),String)
            Dim Godina_NoviObracun As Short = CType(inValues(3),Short)
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginDodajRadnikeObracunu(FirmaID, uZagID, xNizRadnika, Godina_NoviObracun, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage is initialised to the default String before the ByRef End call. It ends at
        ''' index 0 of the results, with the Boolean at index 1.
        ''' </summary>
        Private Function OnEndDodajRadnikeObracunu(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Boolean = Me.EndDodajRadnikeObracunu(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises DodajRadnikeObracunuCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnDodajRadnikeObracunuCompleted(ByVal state As Object)
            If (Not (Me.DodajRadnikeObracunuCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent DodajRadnikeObracunuCompleted(Me, New DodajRadnikeObracunuCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with no user state.
        ''' </summary>
        Public Overloads Sub DodajRadnikeObracunuAsync(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal xNizRadnika As String, ByVal Godina_NoviObracun As Short, ByVal sMessage As String)
            Me.DodajRadnikeObracunuAsync(FirmaID, uZagID, xNizRadnika, Godina_NoviObracun, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub DodajRadnikeObracunuAsync(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal xNizRadnika As String, ByVal Godina_NoviObracun As Short, ByVal sMessage As String, ByVal userState As Object)
            ' The three delegates are created once and reused.
            If (Me.onBeginDodajRadnikeObracunuDelegate Is Nothing) Then
                Me.onBeginDodajRadnikeObracunuDelegate = AddressOf Me.OnBeginDodajRadnikeObracunu
            End If
            If (Me.onEndDodajRadnikeObracunuDelegate Is Nothing) Then
                Me.onEndDodajRadnikeObracunuDelegate = AddressOf Me.OnEndDodajRadnikeObracunu
            End If
            If (Me.onDodajRadnikeObracunuCompletedDelegate Is Nothing) Then
                Me.onDodajRadnikeObracunuCompletedDelegate = AddressOf Me.OnDodajRadnikeObracunuCompleted
            End If
            ' Boxes the five arguments in the order OnBeginDodajRadnikeObracunu reads them.
            Me.InvokeAsync(Me.onBeginDodajRadnikeObracunuDelegate, New Object() {FirmaID, uZagID, xNizRadnika, Godina_NoviObracun, sMessage}, Me.onEndDodajRadnikeObracunuDelegate, Me.onDodajRadnikeObracunuCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' iNaknada and Vrsta are Short, and decIznos is Decimal, so an amount such as 12.35 keeps
        ''' its exact fraction. sMessage returns the service's text beside the Boolean.
        ''' </summary>
        Public Function DodajNaknaduSvimRadnicima(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal iNaknada As Short, ByVal xNaknada As String, ByVal decIznos As Decimal, ByVal Vrsta As Short, ByRef sMessage As String) As Boolean Implements SolreRel.ISolreRel.DodajNaknaduSvimRadnicima
            Return MyBase.Channel.DodajNaknaduSvimRadnicima(FirmaID, uZagID, iNaknada, xNaknada, decIznos, Vrsta, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call on the channel; sMessage's output comes only from
        ''' EndDodajNaknaduSvimRadnicima.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDodajNaknaduSvimRadnicima(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal iNaknada As Short, ByVal xNaknada As String, ByVal decIznos As Decimal, ByVal Vrsta As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements SolreRel.ISolreRel.BeginDodajNaknaduSvimRadnicima
            Return MyBase.Channel.BeginDodajNaknaduSvimRadnicima(FirmaID, uZagID, iNaknada, xNaknada, decIznos, Vrsta, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the call started by BeginDodajNaknaduSvimRadnicima and fills sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDodajNaknaduSvimRadnicima(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements SolreRel.ISolreRel.EndDodajNaknaduSvimRadnicima
            Return MyBase.Channel.EndDodajNaknaduSvimRadnicima(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unboxes seven values, indexes 0 to 6. The two Short values at 2 and 5 and the Decimal at
        ''' 4 must stay where DodajNaknaduSvimRadnicimaAsync placed them. Index 3 and index 0 are
        ''' both String, so a swap between them would not be caught by conversion.
        ''' </summary>
        Private Function OnBeginDodajNaknaduSvimRadnicima(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim uZagID As Integer = CType(inValues(1),Integer)
            Dim iNaknada As Short = CType(inValues(2),Short)
            Dim xNaknada As String = CType(inValues(3),String)
            Dim decIznos As Decimal = CType(inValues(4),Decimal)
            Dim Vrsta As Short = CType(inValues(5),Short)
            Dim sMessage As String = CType(inValues(6),String)
            Return Me.BeginDodajNaknaduSvimRadnicima(FirmaID, uZagID, iNaknada, xNaknada, decIznos, Vrsta, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Produces {sMessage, Boolean} for DodajNaknaduSvimRadnicimaCompletedEventArgs.
        ''' </summary>
        Private Function OnEndDodajNaknaduSvimRadnicima(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Boolean = Me.EndDodajNaknaduSvimRadnicima(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises DodajNaknaduSvimRadnicimaCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnDodajNaknaduSvimRadnicimaCompleted(ByVal state As Object)
            If (Not (Me.DodajNaknaduSvimRadnicimaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent DodajNaknaduSvimRadnicimaCompleted(Me, New DodajNaknaduSvimRadnicimaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with Nothing as user state.
        ''' </summary>
        Public Overloads Sub DodajNaknaduSvimRadnicimaAsync(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal iNaknada As Short, ByVal xNaknada As String, ByVal decIznos As Decimal, ByVal Vrsta As Short, ByVal sMessage As String)
            Me.DodajNaknaduSvimRadnicimaAsync(FirmaID, uZagID, iNaknada, xNaknada, decIznos, Vrsta, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub DodajNaknaduSvimRadnicimaAsync(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal iNaknada As Short, ByVal xNaknada As String, ByVal decIznos As Decimal, ByVal Vrsta As Short, ByVal sMessage As String, ByVal userState As Object)
            ' Delegates are created on the first call and cached on the instance.
            If (Me.onBeginDodajNaknaduSvimRadnicimaDelegate Is Nothing) Then
                Me.onBeginDodajNaknaduSvimRadnicimaDelegate = AddressOf Me.OnBeginDodajNaknaduSvimRadnicima
            End If
            If (Me.onEndDodajNaknaduSvimRadnicimaDelegate Is Nothing) Then
                Me.onEndDodajNaknaduSvimRadnicimaDelegate = AddressOf Me.OnEndDodajNaknaduSvimRadnicima
            End If
            If (Me.onDodajNaknaduSvimRadnicimaCompletedDelegate Is Nothing) Then
                Me.onDodajNaknaduSvimRadnicimaCompletedDelegate = AddressOf Me.OnDodajNaknaduSvimRadnicimaCompleted
            End If
            ' Seven arguments are boxed in the order the OnBegin method expects; the result comes
            ' back through the Completed event.
            Me.InvokeAsync(Me.onBeginDodajNaknaduSvimRadnicimaDelegate, New Object() {FirmaID, uZagID, iNaknada, xNaknada, decIznos, Vrsta, sMessage}, Me.onEndDodajNaknaduSvimRadnicimaDelegate, Me.onDodajNaknaduSvimRadnicimaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' ZagID is a String here, while other operations take header ids as Integer. Callers pass
        ''' its text form, such as "42", because Option Strict On rejects an implicit
        ''' Integer-to-String conversion. DatNalog is a Date and PoPartneru a Short.
        ''' </summary>
        Public Function KnjiziPlatu(ByVal FirmaID As String, ByVal ZagID As String, ByVal DatNalog As Date, ByVal PoPartneru As Short, ByRef sMessage As String) As Boolean Implements SolreRel.ISolreRel.KnjiziPlatu
            Return MyBase.Channel.KnjiziPlatu(FirmaID, ZagID, DatNalog, PoPartneru, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call. sMessage only goes out here, and its reply is read by EndKnjiziPlatu.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKnjiziPlatu(ByVal FirmaID As String, ByVal ZagID As String, ByVal DatNalog As Date, ByVal PoPartneru As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements SolreRel.ISolreRel.BeginKnjiziPlatu
            Return MyBase.Channel.BeginKnjiziPlatu(FirmaID, ZagID, DatNalog, PoPartneru, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginKnjiziPlatu. It returns the Boolean and sets
        ''' sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKnjiziPlatu(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements SolreRel.ISolreRel.EndKnjiziPlatu
            Return MyBase.Channel.EndKnjiziPlatu(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unboxes by position: ZagID comes out as String at index 1, DatNalog as Date at index 2,
        ''' and PoPartneru as Short at index 3.
        ''' </summary>
        Private Function OnBeginKnjiziPlatu(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As String = CType(inValues(1),String)
            Dim DatNalog As Date = CType(inValues(2),Date)
            Dim PoPartneru As Short = CType(inValues(3),Short)
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginKnjiziPlatu(FirmaID, ZagID, DatNalog, PoPartneru, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage is initialised before the ByRef End call. The results array puts it at index 0
        ''' and the Boolean at index 1.
        ''' </summary>
        Private Function OnEndKnjiziPlatu(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Boolean = Me.EndKnjiziPlatu(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises KnjiziPlatuCompleted only when a handler is attached, wrapping results, error,
        ''' cancel flag and user state.
        ''' </summary>
        Private Sub OnKnjiziPlatuCompleted(ByVal state As Object)
            If (Not (Me.KnjiziPlatuCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent KnjiziPlatuCompleted(Me, New KnjiziPlatuCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with Nothing as user state, so the completed handler receives no
        ''' UserState to tell calls apart.
        ''' </summary>
        Public Overloads Sub KnjiziPlatuAsync(ByVal FirmaID As String, ByVal ZagID As String, ByVal DatNalog As Date, ByVal PoPartneru As Short, ByVal sMessage As String)
            Me.KnjiziPlatuAsync(FirmaID, ZagID, DatNalog, PoPartneru, sMessage, Nothing)
        End Sub
        
    End Class
    
End Namespace
