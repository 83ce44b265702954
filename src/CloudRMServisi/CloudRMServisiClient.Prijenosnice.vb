' Client-side proxy members that call the Prijenosnice operations of the ICloudRMServisi service
' over a WCF channel. Most operations here are offered as a blocking call, a Begin/End pair and an
' event-based Async call. The flattened overloads pack the same fifteen arguments into a
' PrijenosniceRequest. The synchronous and End overloads split a ServisiResponse into an integer
' odgovor and the SMessgae string. For the event-based path, ClientBase.InvokeAsync drives the
' steps: the Async method boxes the arguments, the OnBegin helper unboxes them by position and
' starts the call, the OnEnd helper finishes it and boxes the two outputs, and the On…Completed
' helper raises the typed event, reusing helper delegates cached in fields on the client instance.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel

Namespace CloudRMServisi
    
    Partial Public Class CloudRMServisiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi)
        Implements LineWin.CloudRMServisi.ICloudRMServisi
        
        ''' <summary>
        ''' InvokeAsync uses this as the end delegate for DonosNedostajucihKolicina. It completes
        ''' the call through the flattened End overload and returns both outputs boxed in a fixed
        ''' order: odgovor at index 0 and the message at index 1. That array becomes e.Results on
        ''' the completed event, so changing the order changes what each result slot holds for
        ''' handlers.
        ''' </summary>
        Private Function OnEndPrijenosnice_DonosNedostajucihKolicina(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization(Of Integer) yields 0. It only gives the local a
            ' definite value before it is passed ByRef, and the End call then overwrites it with
            ' the value from the response.
            Dim odgovor As Integer = Me.GetDefaultValueForInitialization(Of Integer)
            Dim retVal As String = Me.EndPrijenosnice_DonosNedostajucihKolicina(result, odgovor)
            Return New Object() {odgovor, retVal}
        End Function
        
        ''' <summary>
        ''' InvokeAsync posts this callback back to the synchronization context it captured when the
        ''' call started. If the Async method was called on a UI thread, the Completed event is
        ''' raised on that thread.
        ''' </summary>
        Private Sub OnPrijenosnice_DonosNedostajucihKolicinaCompleted(ByVal state As Object)
            ' The compiler-generated event backing field is Nothing while no handler is attached.
            ' In that case no event arguments are built and the completion, including any error it
            ' carries, goes nowhere.
            If (Not (Me.Prijenosnice_DonosNedostajucihKolicinaCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands over its own completion arguments as the untyped state. The
                ' cast recovers Results, Error, Cancelled and UserState from them.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                ' All four values pass unchanged into the operation-specific arguments type. A
                ' failed call therefore reaches the handler as e.Error rather than as an exception
                ' thrown at the caller.
                RaiseEvent Prijenosnice_DonosNedostajucihKolicinaCompleted(Me, New Prijenosnice_DonosNedostajucihKolicinaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This convenience overload starts the call with Nothing as user state. Handlers of calls
        ''' started this way receive no token to tell concurrent calls apart.
        ''' </summary>
        Public Overloads Sub Prijenosnice_DonosNedostajucihKolicinaAsync(ByVal FirmaID As String, ByVal ZagID1 As Integer, ByVal ZagID2 As Integer, ByVal SkladID1 As Short, ByVal SkladID2 As Short, ByVal VS1 As Short, ByVal VS2 As Short, ByVal Datum As Date, ByVal xGNC As Short, ByVal xGK As Short, ByVal xGz As Short, ByVal NacinCijena As Short, ByVal Jezik As String, ByVal DTPolazno As System.Data.DataTable, ByVal NastaloOdZag As Integer)
            Me.Prijenosnice_DonosNedostajucihKolicinaAsync(FirmaID, ZagID1, ZagID2, SkladID1, SkladID2, VS1, VS2, Datum, xGNC, xGK, xGz, NacinCijena, Jezik, DTPolazno, NastaloOdZag, Nothing)
        End Sub
        
        ''' <summary>
        ''' The helper delegates are created on first use and kept in fields, so later calls on this
        ''' client reuse the same instances. The Is Nothing checks are not synchronized. Two threads
        ''' racing here would each assign a delegate to the same method, so the outcome is
        ''' equivalent either way.
        ''' </summary>
        Public Overloads Sub Prijenosnice_DonosNedostajucihKolicinaAsync(ByVal FirmaID As String, ByVal ZagID1 As Integer, ByVal ZagID2 As Integer, ByVal SkladID1 As Short, ByVal SkladID2 As Short, ByVal VS1 As Short, ByVal VS2 As Short, ByVal Datum As Date, ByVal xGNC As Short, ByVal xGK As Short, ByVal xGz As Short, ByVal NacinCijena As Short, ByVal Jezik As String, ByVal DTPolazno As System.Data.DataTable, ByVal NastaloOdZag As Integer, ByVal userState As Object)
            If (Me.onBeginPrijenosnice_DonosNedostajucihKolicinaDelegate Is Nothing) Then
                Me.onBeginPrijenosnice_DonosNedostajucihKolicinaDelegate = AddressOf Me.OnBeginPrijenosnice_DonosNedostajucihKolicina
            End If
            If (Me.onEndPrijenosnice_DonosNedostajucihKolicinaDelegate Is Nothing) Then
                Me.onEndPrijenosnice_DonosNedostajucihKolicinaDelegate = AddressOf Me.OnEndPrijenosnice_DonosNedostajucihKolicina
            End If
            If (Me.onPrijenosnice_DonosNedostajucihKolicinaCompletedDelegate Is Nothing) Then
                Me.onPrijenosnice_DonosNedostajucihKolicinaCompletedDelegate = AddressOf Me.OnPrijenosnice_DonosNedostajucihKolicinaCompleted
            End If
            ' The order of this array is the contract with
            ' OnBeginPrijenosnice_DonosNedostajucihKolicina, which reads indexes 0 to 14 by
            ' position, so any added or reordered parameter must change both places. InvokeAsync
            ' calls the begin delegate, runs the end delegate when the channel completes, and then
            ' posts the completed delegate. Exceptions thrown by begin or end are caught there and
            ' delivered as the completion's Error.
            MyBase.InvokeAsync(Me.onBeginPrijenosnice_DonosNedostajucihKolicinaDelegate, New Object() {FirmaID, ZagID1, ZagID2, SkladID1, SkladID2, VS1, VS2, Datum, xGNC, xGK, xGz, NacinCijena, Jezik, DTPolazno, NastaloOdZag}, Me.onEndPrijenosnice_DonosNedostajucihKolicinaDelegate, Me.onPrijenosnice_DonosNedostajucihKolicinaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' This is the message-shaped interface member. It forwards the whole request to the
        ''' channel that ClientBase manages and blocks until a ServisiResponse arrives or a fault or
        ''' timeout surfaces as an exception. EditorBrowsable Advanced keeps it out of the default
        ''' IntelliSense listing, so callers see the flattened overload first.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Prijenosnice_PraznjenjePolaznogSkladista(ByVal request As LineWin.CloudRMServisi.PrijenosniceRequest) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.Prijenosnice_PraznjenjePolaznogSkladista
            Return MyBase.Channel.Prijenosnice_PraznjenjePolaznogSkladista(request)
        End Function
        
        ''' <summary>
        ''' In the flattened synchronous form, callers pass the fifteen fields separately. They get
        ''' SMessgae as the return value and the numeric odgovor through the ByRef parameter.
        ''' </summary>
        Public Function Prijenosnice_PraznjenjePolaznogSkladista(ByVal FirmaID As String, ByVal ZagID1 As Integer, ByVal ZagID2 As Integer, ByVal SkladID1 As Short, ByVal SkladID2 As Short, ByVal VS1 As Short, ByVal VS2 As Short, ByVal Datum As Date, ByVal xGNC As Short, ByVal xGK As Short, ByVal xGz As Short, ByVal NacinCijena As Short, ByVal Jezik As String, ByVal DTPolazno As System.Data.DataTable, ByVal NastaloOdZag As Integer, ByRef odgovor As Integer) As String
            ' A new request object is built on every call, so concurrent calls on the same client
            ' do not share request state.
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
            ' Calling through the interface cast dispatches to the Implements member above. The
            ' request therefore takes the same channel path as when a caller builds a
            ' PrijenosniceRequest directly.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).Prijenosnice_PraznjenjePolaznogSkladista(inValue)
            ' odgovor is assigned only after the service call returns. If the call throws, the
            ' caller's variable keeps the value it had before.
            odgovor = retVal.odgovor
            ' The returned message and odgovor are read from the same response instance, so they
            ' always describe the same call.
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' This starts the call on the channel without blocking. The callback runs once the reply
        ''' or a failure is ready, and asyncState comes back through the returned IAsyncResult. That
        ''' IAsyncResult must be passed to a matching End overload to get the response or the
        ''' exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrijenosnice_PraznjenjePolaznogSkladista(ByVal request As LineWin.CloudRMServisi.PrijenosniceRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPrijenosnice_PraznjenjePolaznogSkladista
            Return MyBase.Channel.BeginPrijenosnice_PraznjenjePolaznogSkladista(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This overload builds the request from individual arguments and then starts the call.
        ''' OnBeginPrijenosnice_PraznjenjePolaznogSkladista invokes it, and it returns the channel's
        ''' IAsyncResult unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrijenosnice_PraznjenjePolaznogSkladista(ByVal FirmaID As String, ByVal ZagID1 As Integer, ByVal ZagID2 As Integer, ByVal SkladID1 As Short, ByVal SkladID2 As Short, ByVal VS1 As Short, ByVal VS2 As Short, ByVal Datum As Date, ByVal xGNC As Short, ByVal xGK As Short, ByVal xGz As Short, ByVal NacinCijena As Short, ByVal Jezik As String, ByVal DTPolazno As System.Data.DataTable, ByVal NastaloOdZag As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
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
            ' The interface cast routes to the request-shaped Begin, so both Begin overloads share
            ' one channel call site.
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPrijenosnice_PraznjenjePolaznogSkladista(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This waits for completion if the call has not finished yet. Faults and communication
        ''' errors from the call are thrown here, not from Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrijenosnice_PraznjenjePolaznogSkladista(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPrijenosnice_PraznjenjePolaznogSkladista
            Return MyBase.Channel.EndPrijenosnice_PraznjenjePolaznogSkladista(result)
        End Function
        
        ''' <summary>
        ''' This overload unpacks the response the same way the synchronous wrapper does: odgovor
        ''' goes out through ByRef and SMessgae is the return value. It is the End overload that
        ''' OnEndPrijenosnice_PraznjenjePolaznogSkladista calls.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrijenosnice_PraznjenjePolaznogSkladista(ByVal result As System.IAsyncResult, ByRef odgovor As Integer) As String
            ' Any exception from the finished call leaves this line before odgovor is touched, so
            ' the ByRef target keeps its earlier value.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndPrijenosnice_PraznjenjePolaznogSkladista(result)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' InvokeAsync uses this as the begin delegate. inValues is the Object array built in the
        ''' Async method, and each slot is converted back to the type declared for its position.
        ''' </summary>
        Private Function OnBeginPrijenosnice_PraznjenjePolaznogSkladista(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Slot 0 holds FirmaID. A slot whose value cannot convert to the declared type throws
            ' at its conversion line, and InvokeAsync reports that exception as the completion's
            ' Error.
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID1 As Integer = CType(inValues(1),Integer)
            Dim ZagID2 As Integer = CType(inValues(2),Integer)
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
            Dim DTPolazno As System.Data.DataTable = CType(inValues(13),System.Data.DataTable)
            ' NastaloOdZag is read from index 14, the last slot, so the array must hold all
            ' fifteen values. A shorter array fails here with an index error.
            Dim NastaloOdZag As Integer = CType(inValues(14),Integer)
            ' callback and asyncState are the ones InvokeAsync supplied. They must pass through
            ' untouched so InvokeAsync can run the end delegate and post the completion when the
            ' channel finishes.
            Return Me.BeginPrijenosnice_PraznjenjePolaznogSkladista(FirmaID, ZagID1, ZagID2, SkladID1, SkladID2, VS1, VS2, Datum, xGNC, xGK, xGz, NacinCijena, Jezik, DTPolazno, NastaloOdZag, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This end delegate uses the same layout as the other end delegates in this class: index 0
        ''' holds the boxed Integer odgovor and index 1 holds the String message.
        ''' </summary>
        Private Function OnEndPrijenosnice_PraznjenjePolaznogSkladista(ByVal result As System.IAsyncResult) As Object()
            Dim odgovor As Integer = Me.GetDefaultValueForInitialization(Of Integer)
            Dim retVal As String = Me.EndPrijenosnice_PraznjenjePolaznogSkladista(result, odgovor)
            ' For example, a response with odgovor = 1 and SMessgae = "OK" yields the boxed array
            ' {1, "OK"}, which handlers receive as e.Results.
            Return New Object() {odgovor, retVal}
        End Function
        
        ''' <summary>
        ''' This raises Prijenosnice_PraznjenjePolaznogSkladistaCompleted. Because each operation
        ''' has its own completion helper and event, a handler on one operation never sees results
        ''' from another.
        ''' </summary>
        Private Sub OnPrijenosnice_PraznjenjePolaznogSkladistaCompleted(ByVal state As Object)
            ' If no handler is attached, nothing is built or raised, and the completed call's
            ' results are discarded.
            If (Not (Me.Prijenosnice_PraznjenjePolaznogSkladistaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent Prijenosnice_PraznjenjePolaznogSkladistaCompleted(Me, New Prijenosnice_PraznjenjePolaznogSkladistaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This returns as soon as the call has been started. The outcome, including any failure,
        ''' arrives only through the Completed event, and Nothing is passed as the user state.
        ''' </summary>
        Public Overloads Sub Prijenosnice_PraznjenjePolaznogSkladistaAsync(ByVal FirmaID As String, ByVal ZagID1 As Integer, ByVal ZagID2 As Integer, ByVal SkladID1 As Short, ByVal SkladID2 As Short, ByVal VS1 As Short, ByVal VS2 As Short, ByVal Datum As Date, ByVal xGNC As Short, ByVal xGK As Short, ByVal xGz As Short, ByVal NacinCijena As Short, ByVal Jezik As String, ByVal DTPolazno As System.Data.DataTable, ByVal NastaloOdZag As Integer)
            Me.Prijenosnice_PraznjenjePolaznogSkladistaAsync(FirmaID, ZagID1, ZagID2, SkladID1, SkladID2, VS1, VS2, Datum, xGNC, xGK, xGz, NacinCijena, Jezik, DTPolazno, NastaloOdZag, Nothing)
        End Sub
        
        ''' <summary>
        ''' This follows the same InvokeAsync sequence as the other Async methods here, using this
        ''' operation's own three cached delegates.
        ''' </summary>
        Public Overloads Sub Prijenosnice_PraznjenjePolaznogSkladistaAsync(ByVal FirmaID As String, ByVal ZagID1 As Integer, ByVal ZagID2 As Integer, ByVal SkladID1 As Short, ByVal SkladID2 As Short, ByVal VS1 As Short, ByVal VS2 As Short, ByVal Datum As Date, ByVal xGNC As Short, ByVal xGK As Short, ByVal xGz As Short, ByVal NacinCijena As Short, ByVal Jezik As String, ByVal DTPolazno As System.Data.DataTable, ByVal NastaloOdZag As Integer, ByVal userState As Object)
            If (Me.onBeginPrijenosnice_PraznjenjePolaznogSkladistaDelegate Is Nothing) Then
                Me.onBeginPrijenosnice_PraznjenjePolaznogSkladistaDelegate = AddressOf Me.OnBeginPrijenosnice_PraznjenjePolaznogSkladista
            End If
            If (Me.onEndPrijenosnice_PraznjenjePolaznogSkladistaDelegate Is Nothing) Then
                Me.onEndPrijenosnice_PraznjenjePolaznogSkladistaDelegate = AddressOf Me.OnEndPrijenosnice_PraznjenjePolaznogSkladista
            End If
            If (Me.onPrijenosnice_PraznjenjePolaznogSkladistaCompletedDelegate Is Nothing) Then
                Me.onPrijenosnice_PraznjenjePolaznogSkladistaCompletedDelegate = AddressOf Me.OnPrijenosnice_PraznjenjePolaznogSkladistaCompleted
            End If
            ' OnBeginPrijenosnice_PraznjenjePolaznogSkladista unpacks this array, so its order
            ' must match that method's indexes exactly.
            MyBase.InvokeAsync(Me.onBeginPrijenosnice_PraznjenjePolaznogSkladistaDelegate, New Object() {FirmaID, ZagID1, ZagID2, SkladID1, SkladID2, VS1, VS2, Datum, xGNC, xGK, xGz, NacinCijena, Jezik, DTPolazno, NastaloOdZag}, Me.onEndPrijenosnice_PraznjenjePolaznogSkladistaDelegate, Me.onPrijenosnice_PraznjenjePolaznogSkladistaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' This is the request-shaped blocking call for this operation. It shares
        ''' PrijenosniceRequest and ServisiResponse with the other Prijenosnice operations, so the
        ''' same fields are sent whichever operation is chosen. Only the contract member that is
        ''' called differs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Prijenosnice_PravljenjeOdKalkulacije(ByVal request As LineWin.CloudRMServisi.PrijenosniceRequest) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.Prijenosnice_PravljenjeOdKalkulacije
            Return MyBase.Channel.Prijenosnice_PravljenjeOdKalkulacije(request)
        End Function
        
        ''' <summary>
        ''' Each parameter maps one to one onto the request field of the same name. No value is
        ''' checked or defaulted here before sending.
        ''' </summary>
        Public Function Prijenosnice_PravljenjeOdKalkulacije(ByVal FirmaID As String, ByVal ZagID1 As Integer, ByVal ZagID2 As Integer, ByVal SkladID1 As Short, ByVal SkladID2 As Short, ByVal VS1 As Short, ByVal VS2 As Short, ByVal Datum As Date, ByVal xGNC As Short, ByVal xGK As Short, ByVal xGz As Short, ByVal NacinCijena As Short, ByVal Jezik As String, ByVal DTPolazno As System.Data.DataTable, ByVal NastaloOdZag As Integer, ByRef odgovor As Integer) As String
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
            ' This is the blocking call. Timeouts and faults raised by the channel propagate out
            ' of this method unchanged, because nothing here catches them.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).Prijenosnice_PravljenjeOdKalkulacije(inValue)
            ' This is reached only on success. Once it runs, the caller's odgovor always reflects
            ' the service's value, even if that value is 0.
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' This is the channel-level Begin for this operation. The IAsyncResult it returns exposes
        ''' asyncState as its AsyncState for the callback to read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrijenosnice_PravljenjeOdKalkulacije(ByVal request As LineWin.CloudRMServisi.PrijenosniceRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPrijenosnice_PravljenjeOdKalkulacije
            Return MyBase.Channel.BeginPrijenosnice_PravljenjeOdKalkulacije(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' OnBeginPrijenosnice_PravljenjeOdKalkulacije uses this flattened Begin. Direct callers
        ''' must pair its IAsyncResult with an End overload of this same operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrijenosnice_PravljenjeOdKalkulacije(ByVal FirmaID As String, ByVal ZagID1 As Integer, ByVal ZagID2 As Integer, ByVal SkladID1 As Short, ByVal SkladID2 As Short, ByVal VS1 As Short, ByVal VS2 As Short, ByVal Datum As Date, ByVal xGNC As Short, ByVal xGK As Short, ByVal xGz As Short, ByVal NacinCijena As Short, ByVal Jezik As String, ByVal DTPolazno As System.Data.DataTable, ByVal NastaloOdZag As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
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
            ' This returns without waiting. The request object stays referenced by the pending
            ' call until it completes.
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPrijenosnice_PravljenjeOdKalkulacije(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This finishes the call started by either Begin overload of this operation and returns
        ''' the raw ServisiResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrijenosnice_PravljenjeOdKalkulacije(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPrijenosnice_PravljenjeOdKalkulacije
            Return MyBase.Channel.EndPrijenosnice_PravljenjeOdKalkulacije(result)
        End Function
        
        ''' <summary>
        ''' OnEndPrijenosnice_PravljenjeOdKalkulacije invokes this flattened End. It returns the
        ''' message and sets odgovor through ByRef only if the call succeeded.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrijenosnice_PravljenjeOdKalkulacije(ByVal result As System.IAsyncResult, ByRef odgovor As Integer) As String
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndPrijenosnice_PravljenjeOdKalkulacije(result)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' This is the begin delegate for PravljenjeOdKalkulacije. It reads the same fifteen
        ''' positions, 0 to 14, as the begin delegates of the other operations, because the Async
        ''' methods build identically ordered arrays.
        ''' </summary>
        Private Function OnBeginPrijenosnice_PravljenjeOdKalkulacije(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID1 As Integer = CType(inValues(1),Integer)
            Dim ZagID2 As Integer = CType(inValues(2),Integer)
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
            Dim DTPolazno As System.Data.DataTable = CType(inValues(13),System.Data.DataTable)
            Dim NastaloOdZag As Integer = CType(inValues(14),Integer)
            ' The callback here is InvokeAsync's internal completion callback, not one supplied by
            ' the user. Replacing it would stop the end delegate and the Completed event from
            ' running.
            Return Me.BeginPrijenosnice_PravljenjeOdKalkulacije(FirmaID, ZagID1, ZagID2, SkladID1, SkladID2, VS1, VS2, Datum, xGNC, xGK, xGz, NacinCijena, Jezik, DTPolazno, NastaloOdZag, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This end delegate runs on the thread where the channel completes, not on the caller's
        ''' context. Only the completed delegate is posted back to the caller's context.
        ''' </summary>
        Private Function OnEndPrijenosnice_PravljenjeOdKalkulacije(ByVal result As System.IAsyncResult) As Object()
            Dim odgovor As Integer = Me.GetDefaultValueForInitialization(Of Integer)
            Dim retVal As String = Me.EndPrijenosnice_PravljenjeOdKalkulacije(result, odgovor)
            ' Index 0 is the Integer and index 1 is the String. This matches the order the other
            ' end delegates use for their completed-event arguments.
            Return New Object() {odgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Errors from the begin or end delegate arrive here inside state and reach handlers as
        ''' e.Error on Prijenosnice_PravljenjeOdKalkulacijeCompleted.
        ''' </summary>
        Private Sub OnPrijenosnice_PravljenjeOdKalkulacijeCompleted(ByVal state As Object)
            If (Not (Me.Prijenosnice_PravljenjeOdKalkulacijeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent Prijenosnice_PravljenjeOdKalkulacijeCompleted(Me, New Prijenosnice_PravljenjeOdKalkulacijeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This starts PravljenjeOdKalkulacije with no user state. It returns immediately, and
        ''' results come only through the Completed event.
        ''' </summary>
        Public Overloads Sub Prijenosnice_PravljenjeOdKalkulacijeAsync(ByVal FirmaID As String, ByVal ZagID1 As Integer, ByVal ZagID2 As Integer, ByVal SkladID1 As Short, ByVal SkladID2 As Short, ByVal VS1 As Short, ByVal VS2 As Short, ByVal Datum As Date, ByVal xGNC As Short, ByVal xGK As Short, ByVal xGz As Short, ByVal NacinCijena As Short, ByVal Jezik As String, ByVal DTPolazno As System.Data.DataTable, ByVal NastaloOdZag As Integer)
            Me.Prijenosnice_PravljenjeOdKalkulacijeAsync(FirmaID, ZagID1, ZagID2, SkladID1, SkladID2, VS1, VS2, Datum, xGNC, xGK, xGz, NacinCijena, Jezik, DTPolazno, NastaloOdZag, Nothing)
        End Sub
        
        ''' <summary>
        ''' The three delegates are cached per client instance. Each field is filled on first use
        ''' and reused by later calls.
        ''' </summary>
        Public Overloads Sub Prijenosnice_PravljenjeOdKalkulacijeAsync(ByVal FirmaID As String, ByVal ZagID1 As Integer, ByVal ZagID2 As Integer, ByVal SkladID1 As Short, ByVal SkladID2 As Short, ByVal VS1 As Short, ByVal VS2 As Short, ByVal Datum As Date, ByVal xGNC As Short, ByVal xGK As Short, ByVal xGz As Short, ByVal NacinCijena As Short, ByVal Jezik As String, ByVal DTPolazno As System.Data.DataTable, ByVal NastaloOdZag As Integer, ByVal userState As Object)
            If (Me.onBeginPrijenosnice_PravljenjeOdKalkulacijeDelegate Is Nothing) Then
                Me.onBeginPrijenosnice_PravljenjeOdKalkulacijeDelegate = AddressOf Me.OnBeginPrijenosnice_PravljenjeOdKalkulacije
            End If
            If (Me.onEndPrijenosnice_PravljenjeOdKalkulacijeDelegate Is Nothing) Then
                Me.onEndPrijenosnice_PravljenjeOdKalkulacijeDelegate = AddressOf Me.OnEndPrijenosnice_PravljenjeOdKalkulacije
            End If
            If (Me.onPrijenosnice_PravljenjeOdKalkulacijeCompletedDelegate Is Nothing) Then
                Me.onPrijenosnice_PravljenjeOdKalkulacijeCompletedDelegate = AddressOf Me.OnPrijenosnice_PravljenjeOdKalkulacijeCompleted
            End If
            ' OnBeginPrijenosnice_PravljenjeOdKalkulacije reads this array's positions, and
            ' userState travels separately to become e.UserState on completion.
            MyBase.InvokeAsync(Me.onBeginPrijenosnice_PravljenjeOdKalkulacijeDelegate, New Object() {FirmaID, ZagID1, ZagID2, SkladID1, SkladID2, VS1, VS2, Datum, xGNC, xGK, xGz, NacinCijena, Jezik, DTPolazno, NastaloOdZag}, Me.onEndPrijenosnice_PravljenjeOdKalkulacijeDelegate, Me.onPrijenosnice_PravljenjeOdKalkulacijeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' This is the request-shaped blocking call for PravljenjeOdInventure. It sends a
        ''' PrijenosniceRequest and returns the ServisiResponse exactly as the channel delivered it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Prijenosnice_PravljenjeOdInventure(ByVal request As LineWin.CloudRMServisi.PrijenosniceRequest) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.Prijenosnice_PravljenjeOdInventure
            Return MyBase.Channel.Prijenosnice_PravljenjeOdInventure(request)
        End Function
        
        ''' <summary>
        ''' This flattened synchronous form returns SMessgae and writes odgovor through ByRef once
        ''' the call has succeeded.
        ''' </summary>
        Public Function Prijenosnice_PravljenjeOdInventure(ByVal FirmaID As String, ByVal ZagID1 As Integer, ByVal ZagID2 As Integer, ByVal SkladID1 As Short, ByVal SkladID2 As Short, ByVal VS1 As Short, ByVal VS2 As Short, ByVal Datum As Date, ByVal xGNC As Short, ByVal xGK As Short, ByVal xGz As Short, ByVal NacinCijena As Short, ByVal Jezik As String, ByVal DTPolazno As System.Data.DataTable, ByVal NastaloOdZag As Integer, ByRef odgovor As Integer) As String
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
            ' Dispatching through the interface cast reaches the Implements member above, which
            ' forwards to MyBase.Channel.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).Prijenosnice_PravljenjeOdInventure(inValue)
            ' If the call fails, this assignment is skipped, so callers should not read odgovor as
            ' a result unless the method returned normally.
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' This is the channel-level Begin. The callback is invoked when the reply or a failure is
        ''' ready, and the IAsyncResult must later be passed to an End overload of
        ''' PravljenjeOdInventure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrijenosnice_PravljenjeOdInventure(ByVal request As LineWin.CloudRMServisi.PrijenosniceRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPrijenosnice_PravljenjeOdInventure
            Return MyBase.Channel.BeginPrijenosnice_PravljenjeOdInventure(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This flattened Begin is called by OnBeginPrijenosnice_PravljenjeOdInventure. It copies
        ''' the fifteen arguments into a new request before starting the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrijenosnice_PravljenjeOdInventure(ByVal FirmaID As String, ByVal ZagID1 As Integer, ByVal ZagID2 As Integer, ByVal SkladID1 As Short, ByVal SkladID2 As Short, ByVal VS1 As Short, ByVal VS2 As Short, ByVal Datum As Date, ByVal xGNC As Short, ByVal xGK As Short, ByVal xGz As Short, ByVal NacinCijena As Short, ByVal Jezik As String, ByVal DTPolazno As System.Data.DataTable, ByVal NastaloOdZag As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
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
            ' This returns the channel's IAsyncResult unchanged, so its AsyncState is the
            ' asyncState passed in.
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPrijenosnice_PravljenjeOdInventure(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This completes the call and throws any fault or communication error it produced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrijenosnice_PravljenjeOdInventure(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPrijenosnice_PravljenjeOdInventure
            Return MyBase.Channel.EndPrijenosnice_PravljenjeOdInventure(result)
        End Function
        
        ''' <summary>
        ''' This unpacks the same two outputs as the synchronous overload.
        ''' OnEndPrijenosnice_PravljenjeOdInventure relies on it to fill the boxed result array.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrijenosnice_PravljenjeOdInventure(ByVal result As System.IAsyncResult, ByRef odgovor As Integer) As String
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndPrijenosnice_PravljenjeOdInventure(result)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' This is the begin delegate for PravljenjeOdInventure. Its index-to-parameter mapping
        ''' must stay in step with the array that the event-based call builds for this operation.
        ''' </summary>
        Private Function OnBeginPrijenosnice_PravljenjeOdInventure(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID1 As Integer = CType(inValues(1),Integer)
            Dim ZagID2 As Integer = CType(inValues(2),Integer)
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
            Dim DTPolazno As System.Data.DataTable = CType(inValues(13),System.Data.DataTable)
            Dim NastaloOdZag As Integer = CType(inValues(14),Integer)
            ' InvokeAsync's callback and asyncState are passed through unchanged, so completion
            ' can find its context and run the end delegate.
            Return Me.BeginPrijenosnice_PravljenjeOdInventure(FirmaID, ZagID1, ZagID2, SkladID1, SkladID2, VS1, VS2, Datum, xGNC, xGK, xGz, NacinCijena, Jezik, DTPolazno, NastaloOdZag, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This end delegate returns {odgovor, message}. For instance, a response with odgovor 0
        ''' and an empty SMessgae gives {0, ""} as e.Results.
        ''' </summary>
        Private Function OnEndPrijenosnice_PravljenjeOdInventure(ByVal result As System.IAsyncResult) As Object()
            Dim odgovor As Integer = Me.GetDefaultValueForInitialization(Of Integer)
            Dim retVal As String = Me.EndPrijenosnice_PravljenjeOdInventure(result, odgovor)
            Return New Object() {odgovor, retVal}
        End Function
        
        ''' <summary>
        ''' This raises Prijenosnice_PravljenjeOdInventureCompleted only when a handler is attached,
        ''' copying Results, Error, Cancelled and UserState from InvokeAsync's arguments.
        ''' </summary>
        Private Sub OnPrijenosnice_PravljenjeOdInventureCompleted(ByVal state As Object)
            If (Not (Me.Prijenosnice_PravljenjeOdInventureCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent Prijenosnice_PravljenjeOdInventureCompleted(Me, New Prijenosnice_PravljenjeOdInventureCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This overload supplies Nothing as userState and delegates to the overload that takes a
        ''' userState, so both share the cached delegates and the InvokeAsync path.
        ''' </summary>
        Public Overloads Sub Prijenosnice_PravljenjeOdInventureAsync(ByVal FirmaID As String, ByVal ZagID1 As Integer, ByVal ZagID2 As Integer, ByVal SkladID1 As Short, ByVal SkladID2 As Short, ByVal VS1 As Short, ByVal VS2 As Short, ByVal Datum As Date, ByVal xGNC As Short, ByVal xGK As Short, ByVal xGz As Short, ByVal NacinCijena As Short, ByVal Jezik As String, ByVal DTPolazno As System.Data.DataTable, ByVal NastaloOdZag As Integer)
            Me.Prijenosnice_PravljenjeOdInventureAsync(FirmaID, ZagID1, ZagID2, SkladID1, SkladID2, VS1, VS2, Datum, xGNC, xGK, xGz, NacinCijena, Jezik, DTPolazno, NastaloOdZag, Nothing)
        End Sub
        
    End Class
    
End Namespace
