' Client-side wrappers for several remote operations of the ICloudRMServisi contract, forming one
' part of the partial CloudRMServisiClient class. Each operation is layered. An
' interface-implementing method forwards a request message to MyBase.Channel. A convenience
' overload copies loose arguments into that request and splits the reply into a return value and a
' ByRef output. Begin/End pairs serve the IAsyncResult pattern, and an ...Async method serves the
' event-based pattern. On the event path, control runs from the Async method through
' ClientBase.InvokeAsync to the OnBegin adapter and the Begin overload. On completion it runs
' through the OnEnd adapter and the End overload, then to the On...Completed handler that raises
' the event. Delegates for that path are cached in instance fields on first use. The positions in
' each argument and result array must agree between the methods that pack and unpack them.
Option Strict Off
Option Explicit On

Namespace CloudRMServisi
    
    Partial Public Class CloudRMServisiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi)
        Implements LineWin.CloudRMServisi.ICloudRMServisi
        
        ''' <summary>
        ''' Starts the inventory-based transfer call without blocking. The fifteen arguments are
        ''' boxed into one Object array in a fixed order, and InvokeAsync later hands that array to
        ''' the begin delegate, which has to read each value from the same position: FirmaID at 0,
        ''' Datum at 7, DTPolazno at 13 and NastaloOdZag at 14. userState is not read here; it comes
        ''' back unchanged in the completion event args, so callers can tell concurrent calls apart.
        ''' </summary>
        Public Overloads Sub Prijenosnice_PravljenjeOdInventureAsync(ByVal FirmaID As String, ByVal ZagID1 As Integer, ByVal ZagID2 As Integer, ByVal SkladID1 As Short, ByVal SkladID2 As Short, ByVal VS1 As Short, ByVal VS2 As Short, ByVal Datum As Date, ByVal xGNC As Short, ByVal xGK As Short, ByVal xGz As Short, ByVal NacinCijena As Short, ByVal Jezik As String, ByVal DTPolazno As System.Data.DataTable, ByVal NastaloOdZag As Integer, ByVal userState As Object)
            ' Created on the first call and kept in an instance field, so later calls on the same
            ' client reuse one delegate instead of allocating a new one.
            If (Me.onBeginPrijenosnice_PravljenjeOdInventureDelegate Is Nothing) Then
                Me.onBeginPrijenosnice_PravljenjeOdInventureDelegate = AddressOf Me.OnBeginPrijenosnice_PravljenjeOdInventure
            End If
            If (Me.onEndPrijenosnice_PravljenjeOdInventureDelegate Is Nothing) Then
                Me.onEndPrijenosnice_PravljenjeOdInventureDelegate = AddressOf Me.OnEndPrijenosnice_PravljenjeOdInventure
            End If
            If (Me.onPrijenosnice_PravljenjeOdInventureCompletedDelegate Is Nothing) Then
                Me.onPrijenosnice_PravljenjeOdInventureCompletedDelegate = AddressOf Me.OnPrijenosnice_PravljenjeOdInventureCompleted
            End If
            ' InvokeAsync calls the begin delegate with the array, calls the end delegate once the
            ' channel operation finishes, and then posts the completed delegate through the
            ' AsyncOperation captured at this call. As a result, the Completed event is raised on
            ' the caller's synchronization context, for example the UI thread of a forms
            ' application.
            MyBase.InvokeAsync(Me.onBeginPrijenosnice_PravljenjeOdInventureDelegate, New Object() {FirmaID, ZagID1, ZagID2, SkladID1, SkladID2, VS1, VS2, Datum, xGNC, xGK, xGz, NacinCijena, Jezik, DTPolazno, NastaloOdZag}, Me.onEndPrijenosnice_PravljenjeOdInventureDelegate, Me.onPrijenosnice_PravljenjeOdInventureCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' The Advanced setting hides this member from IntelliSense. It implements the contract by
        ''' sending the ServisiRequestID message over MyBase.Channel and returning the
        ''' ServisiResponseDT message without unpacking it. Both loose-argument overloads below
        ''' route their calls through it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Prijenosnice_PopulateKalkulacijeZaSerivs(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.Prijenosnice_PopulateKalkulacijeZaSerivs
            ' A call on the channel opens the client automatically if Open has not been called
            ' yet, so the first request may also pay the cost of opening the connection.
            Return MyBase.Channel.Prijenosnice_PopulateKalkulacijeZaSerivs(request)
        End Function
        
        ''' <summary>
        ''' Synchronous convenience form. It wraps FirmaID and ID into a ServisiRequestID and blocks
        ''' until the service answers. It then splits the reply, so the table is the return value
        ''' and the service's text answer arrives through sOdgovor. For example, a call with ID 42
        ''' sends one message with ID = 42 and yields both XDT and sOdgovor from that single reply.
        ''' </summary>
        Public Function Prijenosnice_PopulateKalkulacijeZaSerivs(ByVal FirmaID As String, ByVal ID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            ' Casting Me to the interface dispatches to the Implements member above instead of
            ' re-entering this overload, so every synchronous call for this operation passes
            ' through one point.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).Prijenosnice_PopulateKalkulacijeZaSerivs(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' IAsyncResult form of the same call. The callback fires when the reply arrives, and
        ''' asyncState travels on the returned IAsyncResult. The same IAsyncResult must be passed to
        ''' an End method to collect the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrijenosnice_PopulateKalkulacijeZaSerivs(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPrijenosnice_PopulateKalkulacijeZaSerivs
            Return MyBase.Channel.BeginPrijenosnice_PopulateKalkulacijeZaSerivs(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the ServisiRequestID exactly as the synchronous overload does, so both patterns
        ''' send identical messages for identical arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrijenosnice_PopulateKalkulacijeZaSerivs(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPrijenosnice_PopulateKalkulacijeZaSerivs(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by either Begin overload. If the service faulted or the channel
        ''' failed, the exception is thrown here rather than from Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrijenosnice_PopulateKalkulacijeZaSerivs(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPrijenosnice_PopulateKalkulacijeZaSerivs
            Return MyBase.Channel.EndPrijenosnice_PopulateKalkulacijeZaSerivs(result)
        End Function
        
        ''' <summary>
        ''' Unpacking counterpart of the End method. It returns XDT and writes sOdgovor, mirroring
        ''' the synchronous overload, so callers get the same two values whichever pattern they use.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrijenosnice_PopulateKalkulacijeZaSerivs(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndPrijenosnice_PopulateKalkulacijeZaSerivs(result)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Adapter between InvokeAsync's positional Object array and the typed Begin overload.
        ''' Positions 0 and 1 must match the order used when the Async method builds the array. With
        ''' Option Strict Off, CType from Object goes through the runtime conversion helpers, so a
        ''' Nothing in the ID slot becomes 0 rather than failing.
        ''' </summary>
        Private Function OnBeginPrijenosnice_PopulateKalkulacijeZaSerivs(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginPrijenosnice_PopulateKalkulacijeZaSerivs(FirmaID, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Runs when the channel signals completion. It seeds sOdgovor with the String default
        ''' (Nothing) so the variable is assigned before being passed ByRef, then lets the unpacking
        ''' End overload fill it.
        ''' </summary>
        Private Function OnEndPrijenosnice_PopulateKalkulacijeZaSerivs(ByVal result As System.IAsyncResult) As Object()
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataTable = Me.EndPrijenosnice_PopulateKalkulacijeZaSerivs(result, sOdgovor)
            ' This order, with the text answer at index 0 and the table at index 1, is what the
            ' Completed event args receive as e.Results. Swapping it would change which value each
            ' index holds for event handlers.
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Invoked through the posted completion. The state is the InvokeAsyncCompletedEventArgs
        ''' built by ClientBase; when the end delegate threw, its Error is set and its Results is
        ''' Nothing.
        ''' </summary>
        Private Sub OnPrijenosnice_PopulateKalkulacijeZaSerivsCompleted(ByVal state As Object)
            ' Skips building the event args when no handler is attached. The ...CompletedEvent
            ' field is the backing field of this operation's event, so a non-Nothing value means
            ' at least one subscriber exists.
            If (Not (Me.Prijenosnice_PopulateKalkulacijeZaSerivsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent Prijenosnice_PopulateKalkulacijeZaSerivsCompleted(Me, New LineWin.CloudRMServisi.Prijenosnice_PopulateKalkulacijeZaSerivsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState. Because it passes Nothing, handlers cannot tell several
        ''' outstanding calls of this operation apart by their state.
        ''' </summary>
        Public Sub Prijenosnice_PopulateKalkulacijeZaSerivsAsync(ByVal FirmaID As String, ByVal ID As Integer)
            Me.Prijenosnice_PopulateKalkulacijeZaSerivsAsync(FirmaID, ID, Nothing)
        End Sub
        
        Public Sub Prijenosnice_PopulateKalkulacijeZaSerivsAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginPrijenosnice_PopulateKalkulacijeZaSerivsDelegate Is Nothing) Then
                Me.onBeginPrijenosnice_PopulateKalkulacijeZaSerivsDelegate = AddressOf Me.OnBeginPrijenosnice_PopulateKalkulacijeZaSerivs
            End If
            If (Me.onEndPrijenosnice_PopulateKalkulacijeZaSerivsDelegate Is Nothing) Then
                Me.onEndPrijenosnice_PopulateKalkulacijeZaSerivsDelegate = AddressOf Me.OnEndPrijenosnice_PopulateKalkulacijeZaSerivs
            End If
            If (Me.onPrijenosnice_PopulateKalkulacijeZaSerivsCompletedDelegate Is Nothing) Then
                Me.onPrijenosnice_PopulateKalkulacijeZaSerivsCompletedDelegate = AddressOf Me.OnPrijenosnice_PopulateKalkulacijeZaSerivsCompleted
            End If
            ' Only the two values are packed here, and
            ' OnBeginPrijenosnice_PopulateKalkulacijeZaSerivs reads them back by these same
            ' indexes.
            MyBase.InvokeAsync(Me.onBeginPrijenosnice_PopulateKalkulacijeZaSerivsDelegate, New Object() {FirmaID, ID}, Me.onEndPrijenosnice_PopulateKalkulacijeZaSerivsDelegate, Me.onPrijenosnice_PopulateKalkulacijeZaSerivsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Second operation with the same ServisiRequestID-in, ServisiResponseDT-out shape as the
        ''' one above. Only the contract member called on the channel differs, so every wrapper
        ''' below follows the same layering.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PomocniDokumenti_PopulateZaCjenovnikServis(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.PomocniDokumenti_PopulateZaCjenovnikServis
            Return MyBase.Channel.PomocniDokumenti_PopulateZaCjenovnikServis(request)
        End Function
        
        ''' <summary>
        ''' Sends FirmaID and ID in one request and returns XDT, copying the reply's sOdgovor into
        ''' the caller's variable. Neither value is checked or interpreted by this method.
        ''' </summary>
        Public Function PomocniDokumenti_PopulateZaCjenovnikServis(ByVal FirmaID As String, ByVal ID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            ' Goes through the interface member, so the request leaves by way of MyBase.Channel in
            ' the method above.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).PomocniDokumenti_PopulateZaCjenovnikServis(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPomocniDokumenti_PopulateZaCjenovnikServis(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPomocniDokumenti_PopulateZaCjenovnikServis
            Return MyBase.Channel.BeginPomocniDokumenti_PopulateZaCjenovnikServis(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the request the same way as the synchronous overload. asyncState is not inspected
        ''' here; it simply reappears on the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPomocniDokumenti_PopulateZaCjenovnikServis(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPomocniDokumenti_PopulateZaCjenovnikServis(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPomocniDokumenti_PopulateZaCjenovnikServis(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPomocniDokumenti_PopulateZaCjenovnikServis
            Return MyBase.Channel.EndPomocniDokumenti_PopulateZaCjenovnikServis(result)
        End Function
        
        ''' <summary>
        ''' Gives callers of the IAsyncResult pattern the same table-plus-text split as the
        ''' synchronous overload, taken from the single ServisiResponseDT the channel returns.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPomocniDokumenti_PopulateZaCjenovnikServis(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndPomocniDokumenti_PopulateZaCjenovnikServis(result)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Reads FirmaID and ID from positions 0 and 1 of the array packed in
        ''' PomocniDokumenti_PopulateZaCjenovnikServisAsync. Adding a parameter therefore needs a
        ''' matching slot in both places.
        ''' </summary>
        Private Function OnBeginPomocniDokumenti_PopulateZaCjenovnikServis(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginPomocniDokumenti_PopulateZaCjenovnikServis(FirmaID, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The ByRef sOdgovor receives the reply text. The array places it first and the table
        ''' second, which is the layout the Completed event args are built from.
        ''' </summary>
        Private Function OnEndPomocniDokumenti_PopulateZaCjenovnikServis(ByVal result As System.IAsyncResult) As Object()
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataTable = Me.EndPomocniDokumenti_PopulateZaCjenovnikServis(result, sOdgovor)
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Converts the ClientBase completion state into this operation's own event args, passing
        ''' Results, Error, Cancelled and UserState through unchanged.
        ''' </summary>
        Private Sub OnPomocniDokumenti_PopulateZaCjenovnikServisCompleted(ByVal state As Object)
            If (Not (Me.PomocniDokumenti_PopulateZaCjenovnikServisCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent PomocniDokumenti_PopulateZaCjenovnikServisCompleted(Me, New LineWin.CloudRMServisi.PomocniDokumenti_PopulateZaCjenovnikServisCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that forwards with a Nothing userState.
        ''' </summary>
        Public Sub PomocniDokumenti_PopulateZaCjenovnikServisAsync(ByVal FirmaID As String, ByVal ID As Integer)
            Me.PomocniDokumenti_PopulateZaCjenovnikServisAsync(FirmaID, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' This operation's delegates live in their own fields, separate from the other operations,
        ''' so each Async method initializes only its own three.
        ''' </summary>
        Public Sub PomocniDokumenti_PopulateZaCjenovnikServisAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginPomocniDokumenti_PopulateZaCjenovnikServisDelegate Is Nothing) Then
                Me.onBeginPomocniDokumenti_PopulateZaCjenovnikServisDelegate = AddressOf Me.OnBeginPomocniDokumenti_PopulateZaCjenovnikServis
            End If
            If (Me.onEndPomocniDokumenti_PopulateZaCjenovnikServisDelegate Is Nothing) Then
                Me.onEndPomocniDokumenti_PopulateZaCjenovnikServisDelegate = AddressOf Me.OnEndPomocniDokumenti_PopulateZaCjenovnikServis
            End If
            If (Me.onPomocniDokumenti_PopulateZaCjenovnikServisCompletedDelegate Is Nothing) Then
                Me.onPomocniDokumenti_PopulateZaCjenovnikServisCompletedDelegate = AddressOf Me.OnPomocniDokumenti_PopulateZaCjenovnikServisCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPomocniDokumenti_PopulateZaCjenovnikServisDelegate, New Object() {FirmaID, ID}, Me.onEndPomocniDokumenti_PopulateZaCjenovnikServisDelegate, Me.onPomocniDokumenti_PopulateZaCjenovnikServisCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Third table-returning operation with the ServisiRequestID message. It differs from the
        ''' two above only in the contract member invoked on MyBase.Channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Prijenosnice_PopulateInventureZaServis(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.Prijenosnice_PopulateInventureZaServis
            Return MyBase.Channel.Prijenosnice_PopulateInventureZaServis(request)
        End Function
        
        ''' <summary>
        ''' Blocking wrapper. A single FirmaID and ID pair goes out, and the reply is split into the
        ''' returned XDT and the sOdgovor output.
        ''' </summary>
        Public Function Prijenosnice_PopulateInventureZaServis(ByVal FirmaID As String, ByVal ID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            ' Dispatching through the interface keeps all synchronous traffic for this operation
            ' on the Implements member.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).Prijenosnice_PopulateInventureZaServis(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrijenosnice_PopulateInventureZaServis(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPrijenosnice_PopulateInventureZaServis
            Return MyBase.Channel.BeginPrijenosnice_PopulateInventureZaServis(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Request construction duplicates the synchronous overload's, so a field added to
        ''' ServisiRequestID has to be assigned in both methods to reach the service by either path.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrijenosnice_PopulateInventureZaServis(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPrijenosnice_PopulateInventureZaServis(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrijenosnice_PopulateInventureZaServis(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPrijenosnice_PopulateInventureZaServis
            Return MyBase.Channel.EndPrijenosnice_PopulateInventureZaServis(result)
        End Function
        
        ''' <summary>
        ''' Collects the reply for an IAsyncResult from either Begin overload and unpacks it like
        ''' the synchronous form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrijenosnice_PopulateInventureZaServis(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndPrijenosnice_PopulateInventureZaServis(result)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Reads the two positional values that Prijenosnice_PopulateInventureZaServisAsync packs:
        ''' FirmaID at 0 and ID at 1.
        ''' </summary>
        Private Function OnBeginPrijenosnice_PopulateInventureZaServis(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginPrijenosnice_PopulateInventureZaServis(FirmaID, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The output variable starts at the String default and is then overwritten from the reply.
        ''' The result array keeps the text-then-table order used by the other table operations.
        ''' </summary>
        Private Function OnEndPrijenosnice_PopulateInventureZaServis(ByVal result As System.IAsyncResult) As Object()
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataTable = Me.EndPrijenosnice_PopulateInventureZaServis(result, sOdgovor)
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises this operation's Completed event only when there is a subscriber, wrapping the
        ''' ClientBase results in Prijenosnice_PopulateInventureZaServisCompletedEventArgs.
        ''' </summary>
        Private Sub OnPrijenosnice_PopulateInventureZaServisCompleted(ByVal state As Object)
            If (Not (Me.Prijenosnice_PopulateInventureZaServisCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent Prijenosnice_PopulateInventureZaServisCompleted(Me, New LineWin.CloudRMServisi.Prijenosnice_PopulateInventureZaServisCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub Prijenosnice_PopulateInventureZaServisAsync(ByVal FirmaID As String, ByVal ID As Integer)
            Me.Prijenosnice_PopulateInventureZaServisAsync(FirmaID, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches this operation's begin, end and completed delegates on first use, then starts the
        ''' call with the two-element argument array.
        ''' </summary>
        Public Sub Prijenosnice_PopulateInventureZaServisAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginPrijenosnice_PopulateInventureZaServisDelegate Is Nothing) Then
                Me.onBeginPrijenosnice_PopulateInventureZaServisDelegate = AddressOf Me.OnBeginPrijenosnice_PopulateInventureZaServis
            End If
            If (Me.onEndPrijenosnice_PopulateInventureZaServisDelegate Is Nothing) Then
                Me.onEndPrijenosnice_PopulateInventureZaServisDelegate = AddressOf Me.OnEndPrijenosnice_PopulateInventureZaServis
            End If
            If (Me.onPrijenosnice_PopulateInventureZaServisCompletedDelegate Is Nothing) Then
                Me.onPrijenosnice_PopulateInventureZaServisCompletedDelegate = AddressOf Me.OnPrijenosnice_PopulateInventureZaServisCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPrijenosnice_PopulateInventureZaServisDelegate, New Object() {FirmaID, ID}, Me.onEndPrijenosnice_PopulateInventureZaServisDelegate, Me.onPrijenosnice_PopulateInventureZaServisCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract implementation that takes a PrijenosniceRequest and returns a ServisiResponse
        ''' instead of the table-bearing ServisiResponseDT. Its wrappers therefore unpack an Integer
        ''' and a String rather than a table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Prijenosnice_PravljenjeOdRadnihNaloga(ByVal request As LineWin.CloudRMServisi.PrijenosniceRequest) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.Prijenosnice_PravljenjeOdRadnihNaloga
            Return MyBase.Channel.Prijenosnice_PravljenjeOdRadnihNaloga(request)
        End Function
        
        ''' <summary>
        ''' Copies all fifteen arguments one-to-one into PrijenosniceRequest fields of the same
        ''' names and sends them in one message. Compared with the table operations, the output
        ''' roles are reversed: the String SMessgae is the return value, and the Integer odgovor
        ''' comes back through the ByRef parameter.
        ''' </summary>
        Public Function Prijenosnice_PravljenjeOdRadnihNaloga(ByVal FirmaID As String, ByVal ZagID1 As Integer, ByVal ZagID2 As Integer, ByVal SkladID1 As Short, ByVal SkladID2 As Short, ByVal VS1 As Short, ByVal VS2 As Short, ByVal Datum As Date, ByVal xGNC As Short, ByVal xGK As Short, ByVal xGz As Short, ByVal NacinCijena As Short, ByVal Jezik As String, ByVal DTPolazno As System.Data.DataTable, ByVal NastaloOdZag As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim inValue As LineWin.CloudRMServisi.PrijenosniceRequest = New LineWin.CloudRMServisi.PrijenosniceRequest()
            inValue.FirmaID = FirmaID
            inValue.ZagID1 = ZagID1
            inValue.ZagID2 = ZagID2
            inValue.SkladID1 = SkladID1
            inValue.SkladID2 = SkladID2
            inValue.VS1 = VS1
            inValue.VS2 = VS2
            inValue.Datum = Datum
            inValue.xGNC = xGNC
            inValue.xGK = xGK
            inValue.xGz = xGz
            inValue.NacinCijena = NacinCijena
            inValue.Jezik = Jezik
            inValue.DTPolazno = DTPolazno
            inValue.NastaloOdZag = NastaloOdZag
            ' The same interface dispatch as the table operations, so this request also goes out
            ' through MyBase.Channel in the Implements member above.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).Prijenosnice_PravljenjeOdRadnihNaloga(inValue)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrijenosnice_PravljenjeOdRadnihNaloga(ByVal request As LineWin.CloudRMServisi.PrijenosniceRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPrijenosnice_PravljenjeOdRadnihNaloga
            Return MyBase.Channel.BeginPrijenosnice_PravljenjeOdRadnihNaloga(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the request exactly like the synchronous overload, but the two sets of
        ''' assignments are kept separately. Any change to the fields must be repeated here to keep
        ''' the IAsyncResult path sending the same message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrijenosnice_PravljenjeOdRadnihNaloga(ByVal FirmaID As String, ByVal ZagID1 As Integer, ByVal ZagID2 As Integer, ByVal SkladID1 As Short, ByVal SkladID2 As Short, ByVal VS1 As Short, ByVal VS2 As Short, ByVal Datum As Date, ByVal xGNC As Short, ByVal xGK As Short, ByVal xGz As Short, ByVal NacinCijena As Short, ByVal Jezik As String, ByVal DTPolazno As System.Data.DataTable, ByVal NastaloOdZag As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.PrijenosniceRequest = New LineWin.CloudRMServisi.PrijenosniceRequest()
            inValue.FirmaID = FirmaID
            inValue.ZagID1 = ZagID1
            inValue.ZagID2 = ZagID2
            inValue.SkladID1 = SkladID1
            inValue.SkladID2 = SkladID2
            inValue.VS1 = VS1
            inValue.VS2 = VS2
            inValue.Datum = Datum
            inValue.xGNC = xGNC
            inValue.xGK = xGK
            inValue.xGz = xGz
            inValue.NacinCijena = NacinCijena
            inValue.Jezik = Jezik
            inValue.DTPolazno = DTPolazno
            inValue.NastaloOdZag = NastaloOdZag
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPrijenosnice_PravljenjeOdRadnihNaloga(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrijenosnice_PravljenjeOdRadnihNaloga(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPrijenosnice_PravljenjeOdRadnihNaloga
            Return MyBase.Channel.EndPrijenosnice_PravljenjeOdRadnihNaloga(result)
        End Function
        
        ''' <summary>
        ''' Returns SMessgae and writes odgovor, matching the synchronous overload's split of the
        ''' ServisiResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrijenosnice_PravljenjeOdRadnihNaloga(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndPrijenosnice_PravljenjeOdRadnihNaloga(result)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Unpacks the fifteen-slot array in the order set by
        ''' Prijenosnice_PravljenjeOdRadnihNalogaAsync. Index 0 is FirmaID, 1 and 2 the two ZagIDs,
        ''' 3 and 4 the SkladIDs, 5 and 6 the VS values, 7 Datum, 8 to 10 xGNC, xGK and xGz, 11
        ''' NacinCijena, 12 Jezik, 13 DTPolazno and 14 NastaloOdZag.
        ''' </summary>
        Private Function OnBeginPrijenosnice_PravljenjeOdRadnihNaloga(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID1 As Integer = CType(inValues(1),Integer)
            Dim ZagID2 As Integer = CType(inValues(2),Integer)
            ' The Async method boxes these values as Short, so they come back directly. Under
            ' Option Strict Off, an Integer placed in a Short slot would be converted at run time,
            ' and a value outside -32768 to 32767 would throw OverflowException.
            Dim SkladID1 As Short = CType(inValues(3),Short)
            Dim SkladID2 As Short = CType(inValues(4),Short)
            Dim VS1 As Short = CType(inValues(5),Short)
            Dim VS2 As Short = CType(inValues(6),Short)
            Dim Datum As Date = CType(inValues(7),Date)
            Dim xGNC As Short = CType(inValues(8),Short)
            Dim xGK As Short = CType(inValues(9),Short)
            Dim xGz As Short = CType(inValues(10),Short)
            Dim NacinCijena As Short = CType(inValues(11),Short)
            Dim Jezik As String = CType(inValues(12),String)
            ' Only the reference is cast, so the Begin overload receives the very DataTable object
            ' the caller passed to the Async method, not a copy.
            Dim DTPolazno As System.Data.DataTable = CType(inValues(13),System.Data.DataTable)
            Dim NastaloOdZag As Integer = CType(inValues(14),Integer)
            Return Me.BeginPrijenosnice_PravljenjeOdRadnihNaloga(FirmaID, ZagID1, ZagID2, SkladID1, SkladID2, VS1, VS2, Datum, xGNC, xGK, xGz, NacinCijena, Jezik, DTPolazno, NastaloOdZag, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' odgovor starts at the Integer default of 0 and is overwritten by the End overload. The
        ''' result array then holds odgovor at index 0 and the message string at index 1, so the
        ''' integer sits where the table operations put their text.
        ''' </summary>
        Private Function OnEndPrijenosnice_PravljenjeOdRadnihNaloga(ByVal result As System.IAsyncResult) As Object()
            Dim odgovor As Integer = Me.GetDefaultValueForInitialization(Of Integer)()
            Dim retVal As String = Me.EndPrijenosnice_PravljenjeOdRadnihNaloga(result, odgovor)
            Return New Object() {odgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Wraps the ClientBase results, including any Error captured from the end delegate, in
        ''' this operation's own event args before raising the event.
        ''' </summary>
        Private Sub OnPrijenosnice_PravljenjeOdRadnihNalogaCompleted(ByVal state As Object)
            If (Not (Me.Prijenosnice_PravljenjeOdRadnihNalogaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent Prijenosnice_PravljenjeOdRadnihNalogaCompleted(Me, New LineWin.CloudRMServisi.Prijenosnice_PravljenjeOdRadnihNalogaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards the fifteen arguments with a Nothing userState.
        ''' </summary>
        Public Sub Prijenosnice_PravljenjeOdRadnihNalogaAsync(ByVal FirmaID As String, ByVal ZagID1 As Integer, ByVal ZagID2 As Integer, ByVal SkladID1 As Short, ByVal SkladID2 As Short, ByVal VS1 As Short, ByVal VS2 As Short, ByVal Datum As Date, ByVal xGNC As Short, ByVal xGK As Short, ByVal xGz As Short, ByVal NacinCijena As Short, ByVal Jezik As String, ByVal DTPolazno As System.Data.DataTable, ByVal NastaloOdZag As Integer)
            Me.Prijenosnice_PravljenjeOdRadnihNalogaAsync(FirmaID, ZagID1, ZagID2, SkladID1, SkladID2, VS1, VS2, Datum, xGNC, xGK, xGz, NacinCijena, Jezik, DTPolazno, NastaloOdZag, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate caching as the other operations. The array literal below defines the
        ''' slot order that OnBeginPrijenosnice_PravljenjeOdRadnihNaloga depends on.
        ''' </summary>
        Public Sub Prijenosnice_PravljenjeOdRadnihNalogaAsync(ByVal FirmaID As String, ByVal ZagID1 As Integer, ByVal ZagID2 As Integer, ByVal SkladID1 As Short, ByVal SkladID2 As Short, ByVal VS1 As Short, ByVal VS2 As Short, ByVal Datum As Date, ByVal xGNC As Short, ByVal xGK As Short, ByVal xGz As Short, ByVal NacinCijena As Short, ByVal Jezik As String, ByVal DTPolazno As System.Data.DataTable, ByVal NastaloOdZag As Integer, ByVal userState As Object)
            If (Me.onBeginPrijenosnice_PravljenjeOdRadnihNalogaDelegate Is Nothing) Then
                Me.onBeginPrijenosnice_PravljenjeOdRadnihNalogaDelegate = AddressOf Me.OnBeginPrijenosnice_PravljenjeOdRadnihNaloga
            End If
            If (Me.onEndPrijenosnice_PravljenjeOdRadnihNalogaDelegate Is Nothing) Then
                Me.onEndPrijenosnice_PravljenjeOdRadnihNalogaDelegate = AddressOf Me.OnEndPrijenosnice_PravljenjeOdRadnihNaloga
            End If
            If (Me.onPrijenosnice_PravljenjeOdRadnihNalogaCompletedDelegate Is Nothing) Then
                Me.onPrijenosnice_PravljenjeOdRadnihNalogaCompletedDelegate = AddressOf Me.OnPrijenosnice_PravljenjeOdRadnihNalogaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPrijenosnice_PravljenjeOdRadnihNalogaDelegate, New Object() {FirmaID, ZagID1, ZagID2, SkladID1, SkladID2, VS1, VS2, Datum, xGNC, xGK, xGz, NacinCijena, Jezik, DTPolazno, NastaloOdZag}, Me.onEndPrijenosnice_PravljenjeOdRadnihNalogaDelegate, Me.onPrijenosnice_PravljenjeOdRadnihNalogaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract implementation for POS_LoadKasu. It uses its own POSKasaRequest message but the
        ''' same ServisiResponseDT reply as the table operations, so its wrapper returns XDT and
        ''' sOdgovor in the same way.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function POS_LoadKasu(ByVal request As LineWin.CloudRMServisi.POSKasaRequest) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.POS_LoadKasu
            Return MyBase.Channel.POS_LoadKasu(request)
        End Function
        
        ''' <summary>
        ''' Packs FirmaID, Skladiste, Kasa_ili_Stol and BF_ili_Smjena into a POSKasaRequest, blocks
        ''' for the reply, and returns the table with the text answer in sOdgovor. BF_ili_Smjena is
        ''' an Integer, while the two values before it are Short.
        ''' </summary>
        Public Function POS_LoadKasu(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Kasa_ili_Stol As Short, ByVal BF_ili_Smjena As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi.POSKasaRequest = New LineWin.CloudRMServisi.POSKasaRequest()
            inValue.FirmaID = FirmaID
            inValue.Skladiste = Skladiste
            inValue.Kasa_ili_Stol = Kasa_ili_Stol
            inValue.BF_ili_Smjena = BF_ili_Smjena
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).POS_LoadKasu(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' IAsyncResult entry point taking a ready-made POSKasaRequest. The caller keeps the
        ''' returned IAsyncResult to finish the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPOS_LoadKasu(ByVal request As LineWin.CloudRMServisi.POSKasaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPOS_LoadKasu
            Return MyBase.Channel.BeginPOS_LoadKasu(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same POSKasaRequest as the synchronous overload and starts the call through
        ''' the interface member above, so both patterns send identical messages for identical
        ''' arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPOS_LoadKasu(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Kasa_ili_Stol As Short, ByVal BF_ili_Smjena As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.POSKasaRequest = New LineWin.CloudRMServisi.POSKasaRequest()
            inValue.FirmaID = FirmaID
            inValue.Skladiste = Skladiste
            inValue.Kasa_ili_Stol = Kasa_ili_Stol
            inValue.BF_ili_Smjena = BF_ili_Smjena
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPOS_LoadKasu(inValue, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
