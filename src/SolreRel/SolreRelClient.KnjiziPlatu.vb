' Exposes the ISolreRel service operations for payroll posting, the payment date and two reports
' in three forms: blocking calls, Begin/End pairs, and event-based *Async calls. Blocking and
' Begin/End members forward directly to MyBase.Channel. Each *Async call packs its arguments into
' an Object array and passes it to ClientBase.InvokeAsync, together with begin, end and completion
' delegates that are created once and then cached. The private OnBegin handler unpacks that array
' by fixed index and calls the public Begin method. OnEnd collects the ByRef message and the
' return value into a two-element array, and the completion handler wraps that array in typed
' EventArgs and raises the matching Completed event.
Option Strict On
Option Explicit On


Namespace SolreRel
    
    Partial Public Class SolreRelClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel)
        Implements LineWin.SolreRel.ISolreRel
        
        ''' <summary>
        ''' Each delegate field is filled only when it is still Nothing, so repeated calls on one
        ''' client reuse the same three delegates. sMessage is passed by value here, so any reply
        ''' text from the service reaches the caller only through the Completed event, never through
        ''' this argument.
        ''' </summary>
        Public Overloads Sub KnjiziPlatuAsync(ByVal FirmaID As String, ByVal ZagID As String, ByVal DatNalog As Date, ByVal PoPartneru As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginKnjiziPlatuDelegate Is Nothing) Then
                Me.onBeginKnjiziPlatuDelegate = AddressOf Me.OnBeginKnjiziPlatu
            End If
            If (Me.onEndKnjiziPlatuDelegate Is Nothing) Then
                Me.onEndKnjiziPlatuDelegate = AddressOf Me.OnEndKnjiziPlatu
            End If
            If (Me.onKnjiziPlatuCompletedDelegate Is Nothing) Then
                Me.onKnjiziPlatuCompletedDelegate = AddressOf Me.OnKnjiziPlatuCompleted
            End If
            ' The five values must stay in the order OnBeginKnjiziPlatu reads them back by index.
            ' InvokeAsync runs the begin delegate with this array and calls the end delegate when
            ' the request finishes. It then posts the completion delegate through the
            ' synchronization context captured when this call was made, so handlers run on the
            ' caller's context, such as a UI thread.
            MyBase.InvokeAsync(Me.onBeginKnjiziPlatuDelegate, New Object() {FirmaID, ZagID, DatNalog, PoPartneru, sMessage}, Me.onEndKnjiziPlatuDelegate, Me.onKnjiziPlatuCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks until the service replies. The caller's sMessage variable is overwritten with the
        ''' text the service sends back alongside the Boolean. Channel faults and communication
        ''' failures surface as exceptions from this call, not as a False return.
        ''' </summary>
        Public Function KnjiziPlatu_Sa_Rasporedom(ByVal FirmaID As String, ByVal ZagID As String, ByVal DatNalog As Date, ByVal PoPartneru As Short, ByVal DSPosto As System.Data.DataSet, ByRef sMessage As String) As Boolean Implements LineWin.SolreRel.ISolreRel.KnjiziPlatu_Sa_Rasporedom
            Return MyBase.Channel.KnjiziPlatu_Sa_Rasporedom(FirmaID, ZagID, DatNalog, PoPartneru, DSPosto, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the request without waiting. The DataSet travels with the request, and the
        ''' returned IAsyncResult is the handle that EndKnjiziPlatu_Sa_Rasporedom needs to collect
        ''' the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKnjiziPlatu_Sa_Rasporedom(ByVal FirmaID As String, ByVal ZagID As String, ByVal DatNalog As Date, ByVal PoPartneru As Short, ByVal DSPosto As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginKnjiziPlatu_Sa_Rasporedom
            Return MyBase.Channel.BeginKnjiziPlatu_Sa_Rasporedom(FirmaID, ZagID, DatNalog, PoPartneru, DSPosto, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' result must be the IAsyncResult returned by the matching Begin call on this client;
        ''' sMessage is filled with the reply text when the call completes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKnjiziPlatu_Sa_Rasporedom(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements LineWin.SolreRel.ISolreRel.EndKnjiziPlatu_Sa_Rasporedom
            Return MyBase.Channel.EndKnjiziPlatu_Sa_Rasporedom(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads the array built in KnjiziPlatu_Sa_RasporedomAsync by fixed position: 0 FirmaID, 1
        ''' ZagID, 2 DatNalog, 3 PoPartneru, 4 DSPosto, 5 sMessage. If the packing order changed,
        ''' for example with DSPosto moved to index 3, the Short cast here would throw before any
        ''' request is sent.
        ''' </summary>
        Private Function OnBeginKnjiziPlatu_Sa_Rasporedom(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As String = CType(inValues(1),String)
            Dim DatNalog As Date = CType(inValues(2),Date)
            Dim PoPartneru As Short = CType(inValues(3),Short)
            Dim DSPosto As System.Data.DataSet = CType(inValues(4),System.Data.DataSet)
            Dim sMessage As String = CType(inValues(5),String)
            ' sMessage is only a local copy at this point. Whatever the Begin call's ByRef
            ' parameter writes into it is dropped, because the reply text is collected later in
            ' OnEndKnjiziPlatu_Sa_Rasporedom.
            Return Me.BeginKnjiziPlatu_Sa_Rasporedom(FirmaID, ZagID, DatNalog, PoPartneru, DSPosto, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Called by InvokeAsync once the request finishes. sMessage starts as Nothing and is
        ''' filled through End's ByRef parameter.
        ''' </summary>
        Private Function OnEndKnjiziPlatu_Sa_Rasporedom(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Nothing
            Dim retVal As Boolean = Me.EndKnjiziPlatu_Sa_Rasporedom(sMessage, result)
            ' Message at index 0, Boolean at index 1; this array becomes e.Results in the
            ' completion handler. If End throws here, InvokeAsync reports the exception as e.Error
            ' instead of supplying results.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Checking the hidden KnjiziPlatu_Sa_RasporedomCompletedEvent backing field skips the cast
        ''' and the EventArgs allocation when no handler is attached; the finished result is then
        ''' simply discarded.
        ''' </summary>
        Private Sub OnKnjiziPlatu_Sa_RasporedomCompleted(ByVal state As Object)
            If (Not (Me.KnjiziPlatu_Sa_RasporedomCompletedEvent) Is Nothing) Then
                ' The results, error, cancellation flag and userState from InvokeAsync are copied
                ' unchanged into the operation's typed EventArgs.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent KnjiziPlatu_Sa_RasporedomCompleted(Me, New KnjiziPlatu_Sa_RasporedomCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses Nothing as userState. A caller that starts several overlapping calls with this form
        ''' cannot tell their Completed events apart.
        ''' </summary>
        Public Sub KnjiziPlatu_Sa_RasporedomAsync(ByVal FirmaID As String, ByVal ZagID As String, ByVal DatNalog As Date, ByVal PoPartneru As Short, ByVal DSPosto As System.Data.DataSet, ByVal sMessage As String)
            Me.KnjiziPlatu_Sa_RasporedomAsync(FirmaID, ZagID, DatNalog, PoPartneru, DSPosto, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other *Async methods. The six-element array built below
        ''' is the layout OnBeginKnjiziPlatu_Sa_Rasporedom reads back.
        ''' </summary>
        Public Sub KnjiziPlatu_Sa_RasporedomAsync(ByVal FirmaID As String, ByVal ZagID As String, ByVal DatNalog As Date, ByVal PoPartneru As Short, ByVal DSPosto As System.Data.DataSet, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginKnjiziPlatu_Sa_RasporedomDelegate Is Nothing) Then
                Me.onBeginKnjiziPlatu_Sa_RasporedomDelegate = AddressOf Me.OnBeginKnjiziPlatu_Sa_Rasporedom
            End If
            If (Me.onEndKnjiziPlatu_Sa_RasporedomDelegate Is Nothing) Then
                Me.onEndKnjiziPlatu_Sa_RasporedomDelegate = AddressOf Me.OnEndKnjiziPlatu_Sa_Rasporedom
            End If
            If (Me.onKnjiziPlatu_Sa_RasporedomCompletedDelegate Is Nothing) Then
                Me.onKnjiziPlatu_Sa_RasporedomCompletedDelegate = AddressOf Me.OnKnjiziPlatu_Sa_RasporedomCompleted
            End If
            ' Example: FirmaID "01", ZagID "7" and PoPartneru 1 give {"01", "7", DatNalog, 1S,
            ' DSPosto, sMessage}. Index 3 holds a boxed Short, which is what the Short cast in the
            ' begin handler expects.
            MyBase.InvokeAsync(Me.onBeginKnjiziPlatu_Sa_RasporedomDelegate, New Object() {FirmaID, ZagID, DatNalog, PoPartneru, DSPosto, sMessage}, Me.onEndKnjiziPlatu_Sa_RasporedomDelegate, Me.onKnjiziPlatu_Sa_RasporedomCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends only FirmaID, ZagID and DatNalog, with no DataSet or Short argument. The Boolean
        ''' result and the ByRef sMessage come back once the service answers.
        ''' </summary>
        Public Function KnjiziPlatu_PelriTec_Plata_Trosak_Obaveze(ByVal FirmaID As String, ByVal ZagID As String, ByVal DatNalog As Date, ByRef sMessage As String) As Boolean Implements LineWin.SolreRel.ISolreRel.KnjiziPlatu_PelriTec_Plata_Trosak_Obaveze
            Return MyBase.Channel.KnjiziPlatu_PelriTec_Plata_Trosak_Obaveze(FirmaID, ZagID, DatNalog, sMessage)
        End Function
        
        ''' <summary>
        ''' The IAsyncResult returned here is the handle
        ''' EndKnjiziPlatu_PelriTec_Plata_Trosak_Obaveze accepts to finish this request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKnjiziPlatu_PelriTec_Plata_Trosak_Obaveze(ByVal FirmaID As String, ByVal ZagID As String, ByVal DatNalog As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginKnjiziPlatu_PelriTec_Plata_Trosak_Obaveze
            Return MyBase.Channel.BeginKnjiziPlatu_PelriTec_Plata_Trosak_Obaveze(FirmaID, ZagID, DatNalog, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKnjiziPlatu_PelriTec_Plata_Trosak_Obaveze(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements LineWin.SolreRel.ISolreRel.EndKnjiziPlatu_PelriTec_Plata_Trosak_Obaveze
            Return MyBase.Channel.EndKnjiziPlatu_PelriTec_Plata_Trosak_Obaveze(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads positions 0 to 3, matching the four-element array built in the userState overload
        ''' of KnjiziPlatu_PelriTec_Plata_Trosak_ObavezeAsync.
        ''' </summary>
        Private Function OnBeginKnjiziPlatu_PelriTec_Plata_Trosak_Obaveze(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As String = CType(inValues(1),String)
            Dim DatNalog As Date = CType(inValues(2),Date)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginKnjiziPlatu_PelriTec_Plata_Trosak_Obaveze(FirmaID, ZagID, DatNalog, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same {sMessage, retVal} layout as the other end handlers in this file, so in
        ''' e.Results index 0 is always the message and index 1 the result.
        ''' </summary>
        Private Function OnEndKnjiziPlatu_PelriTec_Plata_Trosak_Obaveze(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Nothing
            Dim retVal As Boolean = Me.EndKnjiziPlatu_PelriTec_Plata_Trosak_Obaveze(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' The Completed event is raised only when at least one handler is attached.
        ''' </summary>
        Private Sub OnKnjiziPlatu_PelriTec_Plata_Trosak_ObavezeCompleted(ByVal state As Object)
            If (Not (Me.KnjiziPlatu_PelriTec_Plata_Trosak_ObavezeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent KnjiziPlatu_PelriTec_Plata_Trosak_ObavezeCompleted(Me, New KnjiziPlatu_PelriTec_Plata_Trosak_ObavezeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so the handler cannot match this call to its event when
        ''' several run at once.
        ''' </summary>
        Public Sub KnjiziPlatu_PelriTec_Plata_Trosak_ObavezeAsync(ByVal FirmaID As String, ByVal ZagID As String, ByVal DatNalog As Date, ByVal sMessage As String)
            Me.KnjiziPlatu_PelriTec_Plata_Trosak_ObavezeAsync(FirmaID, ZagID, DatNalog, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Delegates are created on first use and reused afterwards, in the same way as the other
        ''' *Async methods.
        ''' </summary>
        Public Sub KnjiziPlatu_PelriTec_Plata_Trosak_ObavezeAsync(ByVal FirmaID As String, ByVal ZagID As String, ByVal DatNalog As Date, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginKnjiziPlatu_PelriTec_Plata_Trosak_ObavezeDelegate Is Nothing) Then
                Me.onBeginKnjiziPlatu_PelriTec_Plata_Trosak_ObavezeDelegate = AddressOf Me.OnBeginKnjiziPlatu_PelriTec_Plata_Trosak_Obaveze
            End If
            If (Me.onEndKnjiziPlatu_PelriTec_Plata_Trosak_ObavezeDelegate Is Nothing) Then
                Me.onEndKnjiziPlatu_PelriTec_Plata_Trosak_ObavezeDelegate = AddressOf Me.OnEndKnjiziPlatu_PelriTec_Plata_Trosak_Obaveze
            End If
            If (Me.onKnjiziPlatu_PelriTec_Plata_Trosak_ObavezeCompletedDelegate Is Nothing) Then
                Me.onKnjiziPlatu_PelriTec_Plata_Trosak_ObavezeCompletedDelegate = AddressOf Me.OnKnjiziPlatu_PelriTec_Plata_Trosak_ObavezeCompleted
            End If
            ' Four values in this order, matched by the fixed indexes in
            ' OnBeginKnjiziPlatu_PelriTec_Plata_Trosak_Obaveze.
            MyBase.InvokeAsync(Me.onBeginKnjiziPlatu_PelriTec_Plata_Trosak_ObavezeDelegate, New Object() {FirmaID, ZagID, DatNalog, sMessage}, Me.onEndKnjiziPlatu_PelriTec_Plata_Trosak_ObavezeDelegate, Me.onKnjiziPlatu_PelriTec_Plata_Trosak_ObavezeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' VN and PrelazniKonto are passed through as strings with no check here, so an empty or
        ''' Nothing value reaches the service unchanged.
        ''' </summary>
        Public Function KnjiziPlatu_PelriTec_Plata_Obaveze_Prelazni(ByVal FirmaID As String, ByVal ZagID As String, ByVal DatNalog As Date, ByVal VN As String, ByVal PrelazniKonto As String, ByRef sMessage As String) As Boolean Implements LineWin.SolreRel.ISolreRel.KnjiziPlatu_PelriTec_Plata_Obaveze_Prelazni
            Return MyBase.Channel.KnjiziPlatu_PelriTec_Plata_Obaveze_Prelazni(FirmaID, ZagID, DatNalog, VN, PrelazniKonto, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half of the pair; the reply text and Boolean are obtained only by passing the
        ''' returned IAsyncResult to EndKnjiziPlatu_PelriTec_Plata_Obaveze_Prelazni.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKnjiziPlatu_PelriTec_Plata_Obaveze_Prelazni(ByVal FirmaID As String, ByVal ZagID As String, ByVal DatNalog As Date, ByVal VN As String, ByVal PrelazniKonto As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginKnjiziPlatu_PelriTec_Plata_Obaveze_Prelazni
            Return MyBase.Channel.BeginKnjiziPlatu_PelriTec_Plata_Obaveze_Prelazni(FirmaID, ZagID, DatNalog, VN, PrelazniKonto, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage is filled from the reply; result must come from the matching Begin call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKnjiziPlatu_PelriTec_Plata_Obaveze_Prelazni(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements LineWin.SolreRel.ISolreRel.EndKnjiziPlatu_PelriTec_Plata_Obaveze_Prelazni
            Return MyBase.Channel.EndKnjiziPlatu_PelriTec_Plata_Obaveze_Prelazni(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Position 3 is VN and position 4 is PrelazniKonto, and both are strings. If they were
        ''' swapped in the packing array, the casts here would still succeed and each value would
        ''' silently be sent in the other's place.
        ''' </summary>
        Private Function OnBeginKnjiziPlatu_PelriTec_Plata_Obaveze_Prelazni(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As String = CType(inValues(1),String)
            Dim DatNalog As Date = CType(inValues(2),Date)
            Dim VN As String = CType(inValues(3),String)
            Dim PrelazniKonto As String = CType(inValues(4),String)
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginKnjiziPlatu_PelriTec_Plata_Obaveze_Prelazni(FirmaID, ZagID, DatNalog, VN, PrelazniKonto, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage starts as Nothing and is filled by End, then packed ahead of the Boolean.
        ''' </summary>
        Private Function OnEndKnjiziPlatu_PelriTec_Plata_Obaveze_Prelazni(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Nothing
            Dim retVal As Boolean = Me.EndKnjiziPlatu_PelriTec_Plata_Obaveze_Prelazni(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' No cast or allocation happens unless a handler is attached to
        ''' KnjiziPlatu_PelriTec_Plata_Obaveze_PrelazniCompleted.
        ''' </summary>
        Private Sub OnKnjiziPlatu_PelriTec_Plata_Obaveze_PrelazniCompleted(ByVal state As Object)
            If (Not (Me.KnjiziPlatu_PelriTec_Plata_Obaveze_PrelazniCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent KnjiziPlatu_PelriTec_Plata_Obaveze_PrelazniCompleted(Me, New KnjiziPlatu_PelriTec_Plata_Obaveze_PrelazniCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState to the six-argument overload that also takes
        ''' userState.
        ''' </summary>
        Public Sub KnjiziPlatu_PelriTec_Plata_Obaveze_PrelazniAsync(ByVal FirmaID As String, ByVal ZagID As String, ByVal DatNalog As Date, ByVal VN As String, ByVal PrelazniKonto As String, ByVal sMessage As String)
            Me.KnjiziPlatu_PelriTec_Plata_Obaveze_PrelazniAsync(FirmaID, ZagID, DatNalog, VN, PrelazniKonto, sMessage, Nothing)
        End Sub
        
        Public Sub KnjiziPlatu_PelriTec_Plata_Obaveze_PrelazniAsync(ByVal FirmaID As String, ByVal ZagID As String, ByVal DatNalog As Date, ByVal VN As String, ByVal PrelazniKonto As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginKnjiziPlatu_PelriTec_Plata_Obaveze_PrelazniDelegate Is Nothing) Then
                Me.onBeginKnjiziPlatu_PelriTec_Plata_Obaveze_PrelazniDelegate = AddressOf Me.OnBeginKnjiziPlatu_PelriTec_Plata_Obaveze_Prelazni
            End If
            If (Me.onEndKnjiziPlatu_PelriTec_Plata_Obaveze_PrelazniDelegate Is Nothing) Then
                Me.onEndKnjiziPlatu_PelriTec_Plata_Obaveze_PrelazniDelegate = AddressOf Me.OnEndKnjiziPlatu_PelriTec_Plata_Obaveze_Prelazni
            End If
            If (Me.onKnjiziPlatu_PelriTec_Plata_Obaveze_PrelazniCompletedDelegate Is Nothing) Then
                Me.onKnjiziPlatu_PelriTec_Plata_Obaveze_PrelazniCompletedDelegate = AddressOf Me.OnKnjiziPlatu_PelriTec_Plata_Obaveze_PrelazniCompleted
            End If
            ' This order must stay in step with the indexes read in
            ' OnBeginKnjiziPlatu_PelriTec_Plata_Obaveze_Prelazni.
            MyBase.InvokeAsync(Me.onBeginKnjiziPlatu_PelriTec_Plata_Obaveze_PrelazniDelegate, New Object() {FirmaID, ZagID, DatNalog, VN, PrelazniKonto, sMessage}, Me.onEndKnjiziPlatu_PelriTec_Plata_Obaveze_PrelazniDelegate, Me.onKnjiziPlatu_PelriTec_Plata_Obaveze_PrelazniCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends DatumIsplate for the given FirmaID and ZagID. The Boolean carries the service's
        ''' outcome, and any explanatory text arrives in sMessage.
        ''' </summary>
        Public Function AzurirajDatumIsplate(ByVal FirmaID As String, ByVal ZagID As String, ByVal DatumIsplate As Date, ByRef sMessage As String) As Boolean Implements LineWin.SolreRel.ISolreRel.AzurirajDatumIsplate
            Return MyBase.Channel.AzurirajDatumIsplate(FirmaID, ZagID, DatumIsplate, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the request; the returned IAsyncResult must later go to EndAzurirajDatumIsplate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginAzurirajDatumIsplate(ByVal FirmaID As String, ByVal ZagID As String, ByVal DatumIsplate As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginAzurirajDatumIsplate
            Return MyBase.Channel.BeginAzurirajDatumIsplate(FirmaID, ZagID, DatumIsplate, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndAzurirajDatumIsplate(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements LineWin.SolreRel.ISolreRel.EndAzurirajDatumIsplate
            Return MyBase.Channel.EndAzurirajDatumIsplate(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index 2 is unboxed as Date. The array built in AzurirajDatumIsplateAsync always holds a
        ''' Date there, because that parameter is typed Date.
        ''' </summary>
        Private Function OnBeginAzurirajDatumIsplate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As String = CType(inValues(1),String)
            Dim DatumIsplate As Date = CType(inValues(2),Date)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginAzurirajDatumIsplate(FirmaID, ZagID, DatumIsplate, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the reply text and Boolean in the same order as the other end handlers.
        ''' </summary>
        Private Function OnEndAzurirajDatumIsplate(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Nothing
            Dim retVal As Boolean = Me.EndAzurirajDatumIsplate(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Wraps the posted state in AzurirajDatumIsplateCompletedEventArgs only when a handler
        ''' exists.
        ''' </summary>
        Private Sub OnAzurirajDatumIsplateCompleted(ByVal state As Object)
            If (Not (Me.AzurirajDatumIsplateCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent AzurirajDatumIsplateCompleted(Me, New AzurirajDatumIsplateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub AzurirajDatumIsplateAsync(ByVal FirmaID As String, ByVal ZagID As String, ByVal DatumIsplate As Date, ByVal sMessage As String)
            Me.AzurirajDatumIsplateAsync(FirmaID, ZagID, DatumIsplate, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Example: AzurirajDatumIsplateAsync("01", "17", d, "", token) builds {"01", "17", d, ""}.
        ''' OnBeginAzurirajDatumIsplate reads those four values back, and the handler later sees
        ''' token as UserState.
        ''' </summary>
        Public Sub AzurirajDatumIsplateAsync(ByVal FirmaID As String, ByVal ZagID As String, ByVal DatumIsplate As Date, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginAzurirajDatumIsplateDelegate Is Nothing) Then
                Me.onBeginAzurirajDatumIsplateDelegate = AddressOf Me.OnBeginAzurirajDatumIsplate
            End If
            If (Me.onEndAzurirajDatumIsplateDelegate Is Nothing) Then
                Me.onEndAzurirajDatumIsplateDelegate = AddressOf Me.OnEndAzurirajDatumIsplate
            End If
            If (Me.onAzurirajDatumIsplateCompletedDelegate Is Nothing) Then
                Me.onAzurirajDatumIsplateCompletedDelegate = AddressOf Me.OnAzurirajDatumIsplateCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginAzurirajDatumIsplateDelegate, New Object() {FirmaID, ZagID, DatumIsplate, sMessage}, Me.onEndAzurirajDatumIsplateDelegate, Me.onAzurirajDatumIsplateCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns a DataSet rather than a Boolean. Here ZagID is an Integer, unlike the String
        ''' ZagID of the posting calls, and iGodina, iMjesec and iEntitet are Shorts.
        ''' </summary>
        Public Function SpecifikacijaFBiH_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal iGodina As Short, ByVal iMjesec As Short, ByVal iEntitet As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.SpecifikacijaFBiH_Izvjestaj
            Return MyBase.Channel.SpecifikacijaFBiH_Izvjestaj(FirmaID, ZagID, iGodina, iMjesec, iEntitet, sMessage)
        End Function
        
        ''' <summary>
        ''' The returned IAsyncResult must be passed to EndSpecifikacijaFBiH_Izvjestaj, which yields
        ''' the DataSet and the reply text.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSpecifikacijaFBiH_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal iGodina As Short, ByVal iMjesec As Short, ByVal iEntitet As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginSpecifikacijaFBiH_Izvjestaj
            Return MyBase.Channel.BeginSpecifikacijaFBiH_Izvjestaj(FirmaID, ZagID, iGodina, iMjesec, iEntitet, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSpecifikacijaFBiH_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndSpecifikacijaFBiH_Izvjestaj
            Return MyBase.Channel.EndSpecifikacijaFBiH_Izvjestaj(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index 1 must hold an Integer and indexes 2 to 4 must hold Shorts, matching the typed
        ''' parameters of SpecifikacijaFBiH_IzvjestajAsync.
        ''' </summary>
        Private Function OnBeginSpecifikacijaFBiH_Izvjestaj(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim iGodina As Short = CType(inValues(2),Short)
            Dim iMjesec As Short = CType(inValues(3),Short)
            Dim iEntitet As Short = CType(inValues(4),Short)
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginSpecifikacijaFBiH_Izvjestaj(FirmaID, ZagID, iGodina, iMjesec, iEntitet, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' retVal is the DataSet returned by End. It is packed after the message, just like the
        ''' Boolean results elsewhere, so in e.Results index 1 holds the DataSet.
        ''' </summary>
        Private Function OnEndSpecifikacijaFBiH_Izvjestaj(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Nothing
            Dim retVal As System.Data.DataSet = Me.EndSpecifikacijaFBiH_Izvjestaj(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Skips all work when no handler is attached to SpecifikacijaFBiH_IzvjestajCompleted.
        ''' </summary>
        Private Sub OnSpecifikacijaFBiH_IzvjestajCompleted(ByVal state As Object)
            If (Not (Me.SpecifikacijaFBiH_IzvjestajCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent SpecifikacijaFBiH_IzvjestajCompleted(Me, New SpecifikacijaFBiH_IzvjestajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub SpecifikacijaFBiH_IzvjestajAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal iGodina As Short, ByVal iMjesec As Short, ByVal iEntitet As Short, ByVal sMessage As String)
            Me.SpecifikacijaFBiH_IzvjestajAsync(FirmaID, ZagID, iGodina, iMjesec, iEntitet, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Because iGodina, iMjesec and iEntitet are all Shorts, reordering them in the array below
        ''' would pass every cast in the begin handler and only swap the values sent.
        ''' </summary>
        Public Sub SpecifikacijaFBiH_IzvjestajAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal iGodina As Short, ByVal iMjesec As Short, ByVal iEntitet As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginSpecifikacijaFBiH_IzvjestajDelegate Is Nothing) Then
                Me.onBeginSpecifikacijaFBiH_IzvjestajDelegate = AddressOf Me.OnBeginSpecifikacijaFBiH_Izvjestaj
            End If
            If (Me.onEndSpecifikacijaFBiH_IzvjestajDelegate Is Nothing) Then
                Me.onEndSpecifikacijaFBiH_IzvjestajDelegate = AddressOf Me.OnEndSpecifikacijaFBiH_Izvjestaj
            End If
            If (Me.onSpecifikacijaFBiH_IzvjestajCompletedDelegate Is Nothing) Then
                Me.onSpecifikacijaFBiH_IzvjestajCompletedDelegate = AddressOf Me.OnSpecifikacijaFBiH_IzvjestajCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSpecifikacijaFBiH_IzvjestajDelegate, New Object() {FirmaID, ZagID, iGodina, iMjesec, iEntitet, sMessage}, Me.onEndSpecifikacijaFBiH_IzvjestajDelegate, Me.onSpecifikacijaFBiH_IzvjestajCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Mjesec comes before Godina here, the reverse of the iGodina, iMjesec order in
        ''' SpecifikacijaFBiH_Izvjestaj, and both are Integers rather than Shorts. Elektronski is a
        ''' Short.
        ''' </summary>
        Public Function MIP1023_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal Elektronski As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.MIP1023_Izvjestaj
            Return MyBase.Channel.MIP1023_Izvjestaj(FirmaID, ZagID, Mjesec, Godina, Entitet, Elektronski, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the request; the IAsyncResult it returns is what EndMIP1023_Izvjestaj needs to
        ''' collect the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginMIP1023_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal Elektronski As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginMIP1023_Izvjestaj
            Return MyBase.Channel.BeginMIP1023_Izvjestaj(FirmaID, ZagID, Mjesec, Godina, Entitet, Elektronski, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage receives the reply text; result must come from BeginMIP1023_Izvjestaj on this
        ''' client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndMIP1023_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndMIP1023_Izvjestaj
            Return MyBase.Channel.EndMIP1023_Izvjestaj(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Seven positions: FirmaID at 0, Integers at 1 to 4, the Short at 5 and the message at 6.
        ''' Because indexes 1 to 4 are all Integer, mixing up Mjesec and Godina in the packing array
        ''' would not be caught here.
        ''' </summary>
        Private Function OnBeginMIP1023_Izvjestaj(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Mjesec As Integer = CType(inValues(2),Integer)
            Dim Godina As Integer = CType(inValues(3),Integer)
            Dim Entitet As Integer = CType(inValues(4),Integer)
            Dim Elektronski As Short = CType(inValues(5),Short)
            Dim sMessage As String = CType(inValues(6),String)
            Return Me.BeginMIP1023_Izvjestaj(FirmaID, ZagID, Mjesec, Godina, Entitet, Elektronski, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The report DataSet is packed after the message, so in e.Results index 1 holds the
        ''' DataSet.
        ''' </summary>
        Private Function OnEndMIP1023_Izvjestaj(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Nothing
            Dim retVal As System.Data.DataSet = Me.EndMIP1023_Izvjestaj(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' The typed MIP1023_IzvjestajCompletedEventArgs is built only when a handler is attached.
        ''' </summary>
        Private Sub OnMIP1023_IzvjestajCompleted(ByVal state As Object)
            If (Not (Me.MIP1023_IzvjestajCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent MIP1023_IzvjestajCompleted(Me, New MIP1023_IzvjestajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState to the overload that also takes userState.
        ''' </summary>
        Public Sub MIP1023_IzvjestajAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal Elektronski As Short, ByVal sMessage As String)
            Me.MIP1023_IzvjestajAsync(FirmaID, ZagID, Mjesec, Godina, Entitet, Elektronski, sMessage, Nothing)
        End Sub
        
    End Class
    
End Namespace
