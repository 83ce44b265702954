' Client-side proxy for a WCF service contract, offering each operation in three forms: a blocking
' call, a Begin/End pair and an event-based Async method. The blocking and Begin/End forms pass
' straight to MyBase.Channel, and the request-based operations also have overloads that build a
' ServisiRequestSaDatum and unpack the returned ByteResponse. Each Async method caches three
' delegates in instance fields (begin, end, completed) and hands them to ClientBase.InvokeAsync
' along with an Object array of arguments. That array is unpacked by position in the matching
' OnBegin method, and the OnEnd method packs results into a positional array that becomes
' e.Results, so both orders must stay in step with the casts. The completed callback raises the
' public event only when a handler is attached.
Option Strict Off
Option Explicit On

Namespace CloudRMServisi3
    
    Partial Public Class CloudRMServisi3Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3)
        Implements LineWin.CloudRMServisi3.ICloudRMServisi3
        
        ''' <summary>
        ''' Completion callback that InvokeAsync posts through the AsyncOperation it captured when
        ''' the call started, so the event is raised on the caller's synchronization context, such
        ''' as a UI thread, when one exists.
        ''' </summary>
        Private Sub OnOboji_BezPrometaCompleted(ByVal state As Object)
            ' Reads the event's backing field directly. With no subscriber nothing is raised, and
            ' both the results and any error in e.Error are discarded without notice.
            If (Not (Me.Oboji_BezPrometaCompletedEvent) Is Nothing) Then
                ' The state object is the InvokeAsyncCompletedEventArgs that ClientBase builds
                ' around the OnEnd result array, or around the exception if the begin or end step
                ' threw.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                ' Copies e.Results, Error, Cancelled and UserState into the operation-specific
                ' args. If e.Error is set, e.Results is Nothing.
                RaiseEvent Oboji_BezPrometaCompleted(Me, New Oboji_BezPrometaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload passing Nothing as userState. Handlers then cannot tell overlapping
        ''' calls of this operation apart by UserState.
        ''' </summary>
        Public Overloads Sub Oboji_BezPrometaAsync(ByVal FirmaID As String, ByVal Skladiste As Integer)
            Me.Oboji_BezPrometaAsync(FirmaID, Skladiste, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the operation without blocking. The result arrives only through the
        ''' Oboji_BezPrometaCompleted event, never as a return value.
        ''' </summary>
        Public Overloads Sub Oboji_BezPrometaAsync(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal userState As Object)
            ' Each delegate is created on the first call and then reused by later calls on this
            ' instance. The three checks are independent, so the order between them does not
            ' matter.
            If (Me.onBeginOboji_BezPrometaDelegate Is Nothing) Then
                Me.onBeginOboji_BezPrometaDelegate = AddressOf Me.OnBeginOboji_BezPrometa
            End If
            If (Me.onEndOboji_BezPrometaDelegate Is Nothing) Then
                Me.onEndOboji_BezPrometaDelegate = AddressOf Me.OnEndOboji_BezPrometa
            End If
            If (Me.onOboji_BezPrometaCompletedDelegate Is Nothing) Then
                Me.onOboji_BezPrometaCompletedDelegate = AddressOf Me.OnOboji_BezPrometaCompleted
            End If
            ' The array order {FirmaID, Skladiste} is the order in which the begin delegate
            ' receives inValues, so adding or reordering parameters means changing both places
            ' together.
            Me.InvokeAsync(Me.onBeginOboji_BezPrometaDelegate, New Object() {FirmaID, Skladiste}, Me.onEndOboji_BezPrometaDelegate, Me.onOboji_BezPrometaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call through the channel. MyBase.Channel opens the channel on first use, and
        ''' faults or communication exceptions propagate directly to the caller.
        ''' </summary>
        Public Function Cjenovnik_Aktiviraj_VratiKoImaNaStanju(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.Cjenovnik_Aktiviraj_VratiKoImaNaStanju
            Return MyBase.Channel.Cjenovnik_Aktiviraj_VratiKoImaNaStanju(FirmaID)
        End Function
        
        ''' <summary>
        ''' Starts the call and returns at once. The IAsyncResult must later be passed to the
        ''' matching End method, which blocks until the reply arrives and rethrows any service
        ''' error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCjenovnik_Aktiviraj_VratiKoImaNaStanju(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginCjenovnik_Aktiviraj_VratiKoImaNaStanju
            Return MyBase.Channel.BeginCjenovnik_Aktiviraj_VratiKoImaNaStanju(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginCjenovnik_Aktiviraj_VratiKoImaNaStanju and returns its
        ''' DataSet. Passing an IAsyncResult from another operation or channel fails at run time.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCjenovnik_Aktiviraj_VratiKoImaNaStanju(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndCjenovnik_Aktiviraj_VratiKoImaNaStanju
            Return MyBase.Channel.EndCjenovnik_Aktiviraj_VratiKoImaNaStanju(result)
        End Function
        
        ''' <summary>
        ''' Adapter between InvokeAsync's untyped argument array and the typed Begin method. Index 0
        ''' must hold a String because the Async method packs only FirmaID.
        ''' </summary>
        Private Function OnBeginCjenovnik_Aktiviraj_VratiKoImaNaStanju(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginCjenovnik_Aktiviraj_VratiKoImaNaStanju(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single DataSet in a one-element array, so e.Results(0) is the DataSet in the
        ''' completed event.
        ''' </summary>
        Private Function OnEndCjenovnik_Aktiviraj_VratiKoImaNaStanju(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndCjenovnik_Aktiviraj_VratiKoImaNaStanju(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Same guard and rewrap pattern as OnOboji_BezPrometaCompleted, here producing
        ''' Cjenovnik_Aktiviraj_VratiKoImaNaStanjuCompletedEventArgs.
        ''' </summary>
        Private Sub OnCjenovnik_Aktiviraj_VratiKoImaNaStanjuCompleted(ByVal state As Object)
            If (Not (Me.Cjenovnik_Aktiviraj_VratiKoImaNaStanjuCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Cjenovnik_Aktiviraj_VratiKoImaNaStanjuCompleted(Me, New Cjenovnik_Aktiviraj_VratiKoImaNaStanjuCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload with no userState. It forwards Nothing, which reaches handlers as e.UserState.
        ''' </summary>
        Public Overloads Sub Cjenovnik_Aktiviraj_VratiKoImaNaStanjuAsync(ByVal FirmaID As String)
            Me.Cjenovnik_Aktiviraj_VratiKoImaNaStanjuAsync(FirmaID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point. Subscribe to Cjenovnik_Aktiviraj_VratiKoImaNaStanjuCompleted
        ''' before calling it, because the completion handler checks for subscribers only when the
        ''' reply arrives.
        ''' </summary>
        Public Overloads Sub Cjenovnik_Aktiviraj_VratiKoImaNaStanjuAsync(ByVal FirmaID As String, ByVal userState As Object)
            If (Me.onBeginCjenovnik_Aktiviraj_VratiKoImaNaStanjuDelegate Is Nothing) Then
                Me.onBeginCjenovnik_Aktiviraj_VratiKoImaNaStanjuDelegate = AddressOf Me.OnBeginCjenovnik_Aktiviraj_VratiKoImaNaStanju
            End If
            If (Me.onEndCjenovnik_Aktiviraj_VratiKoImaNaStanjuDelegate Is Nothing) Then
                Me.onEndCjenovnik_Aktiviraj_VratiKoImaNaStanjuDelegate = AddressOf Me.OnEndCjenovnik_Aktiviraj_VratiKoImaNaStanju
            End If
            If (Me.onCjenovnik_Aktiviraj_VratiKoImaNaStanjuCompletedDelegate Is Nothing) Then
                Me.onCjenovnik_Aktiviraj_VratiKoImaNaStanjuCompletedDelegate = AddressOf Me.OnCjenovnik_Aktiviraj_VratiKoImaNaStanjuCompleted
            End If
            ' Packs FirmaID as the only element; OnBeginCjenovnik_Aktiviraj_VratiKoImaNaStanju
            ' reads it back from index 0.
            Me.InvokeAsync(Me.onBeginCjenovnik_Aktiviraj_VratiKoImaNaStanjuDelegate, New Object() {FirmaID}, Me.onEndCjenovnik_Aktiviraj_VratiKoImaNaStanjuDelegate, Me.onCjenovnik_Aktiviraj_VratiKoImaNaStanjuCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract-level form that takes and returns the wrapped message types. The unwrapped
        ''' overload below reaches it through an interface cast, so both forms share this single
        ''' channel call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Kalkulacije_GridStavkeIzNarudzbi(ByVal request As LineWin.CloudRMServisi3.ServisiRequestSaDatum) As LineWin.CloudRMServisi3.ByteResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.Kalkulacije_GridStavkeIzNarudzbi
            Return MyBase.Channel.Kalkulacije_GridStavkeIzNarudzbi(request)
        End Function
        
        ''' <summary>
        ''' Unwrapped form: the four inputs are copied into a new ServisiRequestSaDatum, and the
        ''' ByteResponse fields come back as sMessage, isZip and the returned byte array. Here
        ''' Skladiste is an Integer, unlike the Short used by the Kalkulacija operations.
        ''' </summary>
        Public Function Kalkulacije_GridStavkeIzNarudzbi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String, <System.Runtime.InteropServices.OutAttribute()> ByRef isZip As Boolean) As Byte()
            ' A fresh request object is built on every call, so concurrent calls never share
            ' request state.
            Dim inValue As LineWin.CloudRMServisi3.ServisiRequestSaDatum = New LineWin.CloudRMServisi3.ServisiRequestSaDatum()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            inValue.Skladiste = Skladiste
            inValue.Datum_NaDan = Datum_NaDan
            ' Casting Me to the interface selects the request-taking implementation instead of
            ' this overload. A plain same-named call would not compile, because no overload
            ' matches a single request argument.
            Dim retVal As LineWin.CloudRMServisi3.ByteResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).Kalkulacije_GridStavkeIzNarudzbi(inValue)
            ' The out parameters are filled only after the reply arrives. If the call throws, the
            ' caller's sMessage and isZip keep the values they had before the call.
            sMessage = retVal.sMessage
            isZip = retVal.isZip
            ' Returns the raw data field unchanged. isZip tells the caller whether that byte array
            ' still needs decompressing before use.
            Return retVal.data
        End Function
        
        ''' <summary>
        ''' Begin form that takes an already built request. It pairs with the End overload that
        ''' returns the whole ByteResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKalkulacije_GridStavkeIzNarudzbi(ByVal request As LineWin.CloudRMServisi3.ServisiRequestSaDatum, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginKalkulacije_GridStavkeIzNarudzbi
            Return MyBase.Channel.BeginKalkulacije_GridStavkeIzNarudzbi(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Begin form that builds the request from separate values. Its result can be completed
        ''' with either End overload, because both forward to the same channel End call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKalkulacije_GridStavkeIzNarudzbi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi3.ServisiRequestSaDatum = New LineWin.CloudRMServisi3.ServisiRequestSaDatum()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            inValue.Skladiste = Skladiste
            inValue.Datum_NaDan = Datum_NaDan
            ' Goes through the interface so that the request-taking Begin method, and through it
            ' the channel, receives the built message.
            Return CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).BeginKalkulacije_GridStavkeIzNarudzbi(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the whole ByteResponse, including sMessage and isZip, without unpacking it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKalkulacije_GridStavkeIzNarudzbi(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi3.ByteResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndKalkulacije_GridStavkeIzNarudzbi
            Return MyBase.Channel.EndKalkulacije_GridStavkeIzNarudzbi(result)
        End Function
        
        ''' <summary>
        ''' Unpacking End overload, used by OnEndKalkulacije_GridStavkeIzNarudzbi. It mirrors the
        ''' blocking overload's handling of sMessage, isZip and data.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKalkulacije_GridStavkeIzNarudzbi(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String, <System.Runtime.InteropServices.OutAttribute()> ByRef isZip As Boolean) As Byte()
            ' Routes through the interface to the ByteResponse-returning End method. Any service
            ' fault is thrown here, before either ByRef value is assigned.
            Dim retVal As LineWin.CloudRMServisi3.ByteResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).EndKalkulacije_GridStavkeIzNarudzbi(result)
            sMessage = retVal.sMessage
            isZip = retVal.isZip
            Return retVal.data
        End Function
        
        ''' <summary>
        ''' Unpacks the four values in the order {FirmaID, ZagID, Skladiste, Datum_NaDan} used by
        ''' Kalkulacije_GridStavkeIzNarudzbiAsync. With Option Strict Off, CType from Object
        ''' converts at run time, so a misplaced value fails only when the call runs.
        ''' </summary>
        Private Function OnBeginKalkulacije_GridStavkeIzNarudzbi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Skladiste As Integer = CType(inValues(2),Integer)
            Dim Datum_NaDan As Date = CType(inValues(3),Date)
            Return Me.BeginKalkulacije_GridStavkeIzNarudzbi(FirmaID, ZagID, Skladiste, Datum_NaDan, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Turns the End result into the positional array that becomes e.Results.
        ''' </summary>
        Private Function OnEndKalkulacije_GridStavkeIzNarudzbi(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization returns the type's default value (Nothing for
            ' String, False for Boolean). This gives the ByRef locals a defined value before the
            ' End call assigns them.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim isZip As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)
            ' Calls the unpacking End overload, so the reply's message and flag land in the two
            ' locals.
            Dim retVal() As Byte = Me.EndKalkulacije_GridStavkeIzNarudzbi(result, sMessage, isZip)
            ' Fixes the result order: e.Results(0) is sMessage, (1) is isZip and (2) is the byte
            ' array. Code that reads the results by index depends on this order.
            Return New Object() {sMessage, isZip, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Kalkulacije_GridStavkeIzNarudzbiCompleted only when a handler is attached. The
        ''' three-element result array is passed through unchanged.
        ''' </summary>
        Private Sub OnKalkulacije_GridStavkeIzNarudzbiCompleted(ByVal state As Object)
            If (Not (Me.Kalkulacije_GridStavkeIzNarudzbiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Kalkulacije_GridStavkeIzNarudzbiCompleted(Me, New Kalkulacije_GridStavkeIzNarudzbiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub Kalkulacije_GridStavkeIzNarudzbiAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date)
            Me.Kalkulacije_GridStavkeIzNarudzbiAsync(FirmaID, ZagID, Skladiste, Datum_NaDan, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of Kalkulacije_GridStavkeIzNarudzbi. The delegates are cached on first
        ''' use, and the arguments travel as a four-element array to
        ''' OnBeginKalkulacije_GridStavkeIzNarudzbi.
        ''' </summary>
        Public Overloads Sub Kalkulacije_GridStavkeIzNarudzbiAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date, ByVal userState As Object)
            If (Me.onBeginKalkulacije_GridStavkeIzNarudzbiDelegate Is Nothing) Then
                Me.onBeginKalkulacije_GridStavkeIzNarudzbiDelegate = AddressOf Me.OnBeginKalkulacije_GridStavkeIzNarudzbi
            End If
            If (Me.onEndKalkulacije_GridStavkeIzNarudzbiDelegate Is Nothing) Then
                Me.onEndKalkulacije_GridStavkeIzNarudzbiDelegate = AddressOf Me.OnEndKalkulacije_GridStavkeIzNarudzbi
            End If
            If (Me.onKalkulacije_GridStavkeIzNarudzbiCompletedDelegate Is Nothing) Then
                Me.onKalkulacije_GridStavkeIzNarudzbiCompletedDelegate = AddressOf Me.OnKalkulacije_GridStavkeIzNarudzbiCompleted
            End If
            ' The array elements are boxed with their declared types (String, Integer, Integer,
            ' Date), which match the casts in OnBeginKalkulacije_GridStavkeIzNarudzbi exactly.
            Me.InvokeAsync(Me.onBeginKalkulacije_GridStavkeIzNarudzbiDelegate, New Object() {FirmaID, ZagID, Skladiste, Datum_NaDan}, Me.onEndKalkulacije_GridStavkeIzNarudzbiDelegate, Me.onKalkulacije_GridStavkeIzNarudzbiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with seven plain parameters and a String result. Skladiste is a Short
        ''' here, so it accepts values from -32768 to 32767, and VS is a Byte from 0 to 255.
        ''' </summary>
        Public Function Kalkulacija_ServisIzNarudzbe(ByVal FirmaID As String, ByVal nizNarudzbi As String, ByVal uZagID As Integer, ByVal Skladiste As Short, ByVal VS As Byte, ByVal poStavkama As Boolean, ByVal onaJednaNarudzba As Integer) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.Kalkulacija_ServisIzNarudzbe
            Return MyBase.Channel.Kalkulacija_ServisIzNarudzbe(FirmaID, nizNarudzbi, uZagID, Skladiste, VS, poStavkama, onaJednaNarudzba)
        End Function
        
        ''' <summary>
        ''' Starts Kalkulacija_ServisIzNarudzbe on the channel. callback and asyncState pass through
        ''' untouched and return on the IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKalkulacija_ServisIzNarudzbe(ByVal FirmaID As String, ByVal nizNarudzbi As String, ByVal uZagID As Integer, ByVal Skladiste As Short, ByVal VS As Byte, ByVal poStavkama As Boolean, ByVal onaJednaNarudzba As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginKalkulacija_ServisIzNarudzbe
            Return MyBase.Channel.BeginKalkulacija_ServisIzNarudzbe(FirmaID, nizNarudzbi, uZagID, Skladiste, VS, poStavkama, onaJednaNarudzba, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call and returns the service's String. Errors raised by the service are
        ''' rethrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKalkulacija_ServisIzNarudzbe(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndKalkulacija_ServisIzNarudzbe
            Return MyBase.Channel.EndKalkulacija_ServisIzNarudzbe(result)
        End Function
        
        ''' <summary>
        ''' Reads seven positional values in the same order Kalkulacija_ServisIzNarudzbeAsync packs
        ''' them.
        ''' </summary>
        Private Function OnBeginKalkulacija_ServisIzNarudzbe(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim nizNarudzbi As String = CType(inValues(1),String)
            Dim uZagID As Integer = CType(inValues(2),Integer)
            ' Index 3 holds a boxed Short from the Async method. If an Integer were stored there
            ' instead, the run-time CType would still accept 5 but throw OverflowException for
            ' 40000, since 40000 is above 32767.
            Dim Skladiste As Short = CType(inValues(3),Short)
            Dim VS As Byte = CType(inValues(4),Byte)
            Dim poStavkama As Boolean = CType(inValues(5),Boolean)
            Dim onaJednaNarudzba As Integer = CType(inValues(6),Integer)
            Return Me.BeginKalkulacija_ServisIzNarudzbe(FirmaID, nizNarudzbi, uZagID, Skladiste, VS, poStavkama, onaJednaNarudzba, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One-element result array, so e.Results(0) is the returned String.
        ''' </summary>
        Private Function OnEndKalkulacija_ServisIzNarudzbe(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndKalkulacija_ServisIzNarudzbe(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Kalkulacija_ServisIzNarudzbeCompleted only when a handler is attached. Otherwise
        ''' the String result is dropped.
        ''' </summary>
        Private Sub OnKalkulacija_ServisIzNarudzbeCompleted(ByVal state As Object)
            If (Not (Me.Kalkulacija_ServisIzNarudzbeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Kalkulacija_ServisIzNarudzbeCompleted(Me, New Kalkulacija_ServisIzNarudzbeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Seven-argument convenience overload that supplies a Nothing userState.
        ''' </summary>
        Public Overloads Sub Kalkulacija_ServisIzNarudzbeAsync(ByVal FirmaID As String, ByVal nizNarudzbi As String, ByVal uZagID As Integer, ByVal Skladiste As Short, ByVal VS As Byte, ByVal poStavkama As Boolean, ByVal onaJednaNarudzba As Integer)
            Me.Kalkulacija_ServisIzNarudzbeAsync(FirmaID, nizNarudzbi, uZagID, Skladiste, VS, poStavkama, onaJednaNarudzba, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of Kalkulacija_ServisIzNarudzbe, built on the same cached begin, end
        ''' and completed delegate pattern as the other Async methods.
        ''' </summary>
        Public Overloads Sub Kalkulacija_ServisIzNarudzbeAsync(ByVal FirmaID As String, ByVal nizNarudzbi As String, ByVal uZagID As Integer, ByVal Skladiste As Short, ByVal VS As Byte, ByVal poStavkama As Boolean, ByVal onaJednaNarudzba As Integer, ByVal userState As Object)
            If (Me.onBeginKalkulacija_ServisIzNarudzbeDelegate Is Nothing) Then
                Me.onBeginKalkulacija_ServisIzNarudzbeDelegate = AddressOf Me.OnBeginKalkulacija_ServisIzNarudzbe
            End If
            If (Me.onEndKalkulacija_ServisIzNarudzbeDelegate Is Nothing) Then
                Me.onEndKalkulacija_ServisIzNarudzbeDelegate = AddressOf Me.OnEndKalkulacija_ServisIzNarudzbe
            End If
            If (Me.onKalkulacija_ServisIzNarudzbeCompletedDelegate Is Nothing) Then
                Me.onKalkulacija_ServisIzNarudzbeCompletedDelegate = AddressOf Me.OnKalkulacija_ServisIzNarudzbeCompleted
            End If
            ' Element order {FirmaID, nizNarudzbi, uZagID, Skladiste, VS, poStavkama,
            ' onaJednaNarudzba} must match indexes 0 to 6 in OnBeginKalkulacija_ServisIzNarudzbe.
            Me.InvokeAsync(Me.onBeginKalkulacija_ServisIzNarudzbeDelegate, New Object() {FirmaID, nizNarudzbi, uZagID, Skladiste, VS, poStavkama, onaJednaNarudzba}, Me.onEndKalkulacija_ServisIzNarudzbeDelegate, Me.onKalkulacija_ServisIzNarudzbeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call returning a String. Skladiste is a Short, and VS and Vrsta are Bytes
        ''' limited to 0 to 255.
        ''' </summary>
        Public Function Kalkulacija_RasporedZavisnihTroskova(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Short, ByVal VS As Byte, ByVal Vrsta As Byte) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.Kalkulacija_RasporedZavisnihTroskova
            Return MyBase.Channel.Kalkulacija_RasporedZavisnihTroskova(FirmaID, ZagID, Skladiste, VS, Vrsta)
        End Function
        
        ''' <summary>
        ''' Starts Kalkulacija_RasporedZavisnihTroskova on the channel. The returned IAsyncResult
        ''' must be finished by EndKalkulacija_RasporedZavisnihTroskova.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKalkulacija_RasporedZavisnihTroskova(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Short, ByVal VS As Byte, ByVal Vrsta As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginKalkulacija_RasporedZavisnihTroskova
            Return MyBase.Channel.BeginKalkulacija_RasporedZavisnihTroskova(FirmaID, ZagID, Skladiste, VS, Vrsta, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply arrives and returns its String, rethrowing any fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKalkulacija_RasporedZavisnihTroskova(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndKalkulacija_RasporedZavisnihTroskova
            Return MyBase.Channel.EndKalkulacija_RasporedZavisnihTroskova(result)
        End Function
        
        ''' <summary>
        ''' Reads the five arguments in the order {FirmaID, ZagID, Skladiste, VS, Vrsta}. VS and
        ''' Vrsta are both Bytes, so swapping them in the Async array would not fail a cast and
        ''' would silently send the values in the wrong roles.
        ''' </summary>
        Private Function OnBeginKalkulacija_RasporedZavisnihTroskova(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Skladiste As Short = CType(inValues(2),Short)
            Dim VS As Byte = CType(inValues(3),Byte)
            Dim Vrsta As Byte = CType(inValues(4),Byte)
            Return Me.BeginKalkulacija_RasporedZavisnihTroskova(FirmaID, ZagID, Skladiste, VS, Vrsta, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the String result as e.Results(0).
        ''' </summary>
        Private Function OnEndKalkulacija_RasporedZavisnihTroskova(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndKalkulacija_RasporedZavisnihTroskova(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Kalkulacija_RasporedZavisnihTroskovaCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnKalkulacija_RasporedZavisnihTroskovaCompleted(ByVal state As Object)
            If (Not (Me.Kalkulacija_RasporedZavisnihTroskovaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Kalkulacija_RasporedZavisnihTroskovaCompleted(Me, New Kalkulacija_RasporedZavisnihTroskovaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub Kalkulacija_RasporedZavisnihTroskovaAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Short, ByVal VS As Byte, ByVal Vrsta As Byte)
            Me.Kalkulacija_RasporedZavisnihTroskovaAsync(FirmaID, ZagID, Skladiste, VS, Vrsta, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of Kalkulacija_RasporedZavisnihTroskova. The delegates are created once
        ''' per instance and reused on later calls.
        ''' </summary>
        Public Overloads Sub Kalkulacija_RasporedZavisnihTroskovaAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Short, ByVal VS As Byte, ByVal Vrsta As Byte, ByVal userState As Object)
            If (Me.onBeginKalkulacija_RasporedZavisnihTroskovaDelegate Is Nothing) Then
                Me.onBeginKalkulacija_RasporedZavisnihTroskovaDelegate = AddressOf Me.OnBeginKalkulacija_RasporedZavisnihTroskova
            End If
            If (Me.onEndKalkulacija_RasporedZavisnihTroskovaDelegate Is Nothing) Then
                Me.onEndKalkulacija_RasporedZavisnihTroskovaDelegate = AddressOf Me.OnEndKalkulacija_RasporedZavisnihTroskova
            End If
            If (Me.onKalkulacija_RasporedZavisnihTroskovaCompletedDelegate Is Nothing) Then
                Me.onKalkulacija_RasporedZavisnihTroskovaCompletedDelegate = AddressOf Me.OnKalkulacija_RasporedZavisnihTroskovaCompleted
            End If
            ' The five-element array feeds OnBeginKalkulacija_RasporedZavisnihTroskova by
            ' position.
            Me.InvokeAsync(Me.onBeginKalkulacija_RasporedZavisnihTroskovaDelegate, New Object() {FirmaID, ZagID, Skladiste, VS, Vrsta}, Me.onEndKalkulacija_RasporedZavisnihTroskovaDelegate, Me.onKalkulacija_RasporedZavisnihTroskovaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract-level form taking a ServisiRequestSaDatum and returning a ByteResponse, reached
        ''' from the unwrapped overload through an interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function RadniNalozi_ServisPoProdajiGrid(ByVal request As LineWin.CloudRMServisi3.ServisiRequestSaDatum) As LineWin.CloudRMServisi3.ByteResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.RadniNalozi_ServisPoProdajiGrid
            Return MyBase.Channel.RadniNalozi_ServisPoProdajiGrid(request)
        End Function
        
        ''' <summary>
        ''' Unwrapped form: copies the four inputs into a new request and splits the ByteResponse
        ''' into the sMessage and isZip out parameters and the returned byte array.
        ''' </summary>
        Public Function RadniNalozi_ServisPoProdajiGrid(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String, <System.Runtime.InteropServices.OutAttribute()> ByRef isZip As Boolean) As Byte()
            Dim inValue As LineWin.CloudRMServisi3.ServisiRequestSaDatum = New LineWin.CloudRMServisi3.ServisiRequestSaDatum()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            inValue.Skladiste = Skladiste
            inValue.Datum_NaDan = Datum_NaDan
            ' The interface cast selects the request-taking implementation. A fault thrown here
            ' leaves sMessage and isZip unassigned.
            Dim retVal As LineWin.CloudRMServisi3.ByteResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).RadniNalozi_ServisPoProdajiGrid(inValue)
            sMessage = retVal.sMessage
            isZip = retVal.isZip
            Return retVal.data
        End Function
        
        ''' <summary>
        ''' Begin form taking a prepared request. Its IAsyncResult works with either
        ''' EndRadniNalozi_ServisPoProdajiGrid overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRadniNalozi_ServisPoProdajiGrid(ByVal request As LineWin.CloudRMServisi3.ServisiRequestSaDatum, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginRadniNalozi_ServisPoProdajiGrid
            Return MyBase.Channel.BeginRadniNalozi_ServisPoProdajiGrid(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the request from separate values, then starts the call through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRadniNalozi_ServisPoProdajiGrid(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi3.ServisiRequestSaDatum = New LineWin.CloudRMServisi3.ServisiRequestSaDatum()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            inValue.Skladiste = Skladiste
            inValue.Datum_NaDan = Datum_NaDan
            Return CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).BeginRadniNalozi_ServisPoProdajiGrid(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the whole ByteResponse without splitting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRadniNalozi_ServisPoProdajiGrid(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi3.ByteResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndRadniNalozi_ServisPoProdajiGrid
            Return MyBase.Channel.EndRadniNalozi_ServisPoProdajiGrid(result)
        End Function
        
        ''' <summary>
        ''' Splitting End overload, which fills sMessage and isZip and returns the data bytes.
        ''' OnEndRadniNalozi_ServisPoProdajiGrid uses it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRadniNalozi_ServisPoProdajiGrid(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String, <System.Runtime.InteropServices.OutAttribute()> ByRef isZip As Boolean) As Byte()
            Dim retVal As LineWin.CloudRMServisi3.ByteResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).EndRadniNalozi_ServisPoProdajiGrid(result)
            sMessage = retVal.sMessage
            isZip = retVal.isZip
            Return retVal.data
        End Function
        
        ''' <summary>
        ''' Unpacks {FirmaID, ZagID, Skladiste, Datum_NaDan} in the order
        ''' RadniNalozi_ServisPoProdajiGridAsync packs them. Skladiste is an Integer here.
        ''' </summary>
        Private Function OnBeginRadniNalozi_ServisPoProdajiGrid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Skladiste As Integer = CType(inValues(2),Integer)
            Dim Datum_NaDan As Date = CType(inValues(3),Date)
            Return Me.BeginRadniNalozi_ServisPoProdajiGrid(FirmaID, ZagID, Skladiste, Datum_NaDan, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the result array for the completed event from the splitting End overload.
        ''' </summary>
        Private Function OnEndRadniNalozi_ServisPoProdajiGrid(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim isZip As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)
            Dim retVal() As Byte = Me.EndRadniNalozi_ServisPoProdajiGrid(result, sMessage, isZip)
            ' Result order is sMessage at 0, isZip at 1 and the byte array at 2, the same layout
            ' as the Kalkulacije_GridStavkeIzNarudzbi results.
            Return New Object() {sMessage, isZip, retVal}
        End Function
        
        ''' <summary>
        ''' Raises RadniNalozi_ServisPoProdajiGridCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnRadniNalozi_ServisPoProdajiGridCompleted(ByVal state As Object)
            If (Not (Me.RadniNalozi_ServisPoProdajiGridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent RadniNalozi_ServisPoProdajiGridCompleted(Me, New RadniNalozi_ServisPoProdajiGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub RadniNalozi_ServisPoProdajiGridAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date)
            Me.RadniNalozi_ServisPoProdajiGridAsync(FirmaID, ZagID, Skladiste, Datum_NaDan, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of RadniNalozi_ServisPoProdajiGrid, using the same lazily cached
        ''' delegate trio as the other Async methods.
        ''' </summary>
        Public Overloads Sub RadniNalozi_ServisPoProdajiGridAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date, ByVal userState As Object)
            If (Me.onBeginRadniNalozi_ServisPoProdajiGridDelegate Is Nothing) Then
                Me.onBeginRadniNalozi_ServisPoProdajiGridDelegate = AddressOf Me.OnBeginRadniNalozi_ServisPoProdajiGrid
            End If
            If (Me.onEndRadniNalozi_ServisPoProdajiGridDelegate Is Nothing) Then
                Me.onEndRadniNalozi_ServisPoProdajiGridDelegate = AddressOf Me.OnEndRadniNalozi_ServisPoProdajiGrid
            End If
            If (Me.onRadniNalozi_ServisPoProdajiGridCompletedDelegate Is Nothing) Then
                Me.onRadniNalozi_ServisPoProdajiGridCompletedDelegate = AddressOf Me.OnRadniNalozi_ServisPoProdajiGridCompleted
            End If
            ' Boxes the four arguments with their declared types, matching the casts in
            ' OnBeginRadniNalozi_ServisPoProdajiGrid.
            Me.InvokeAsync(Me.onBeginRadniNalozi_ServisPoProdajiGridDelegate, New Object() {FirmaID, ZagID, Skladiste, Datum_NaDan}, Me.onEndRadniNalozi_ServisPoProdajiGridDelegate, Me.onRadniNalozi_ServisPoProdajiGridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call taking a String, a Date, two Short values and two Bytes. The two Short
        ''' values, MaterijalnoSkladiste and SkladisteProizvoda, sit side by side, so swapping them
        ''' compiles and is sent as given.
        ''' </summary>
        Public Function RadniNalozi_NaOsnovuProdaje(ByVal FirmaID As String, ByVal nizZagsova As String, ByVal naDan As Date, ByVal MaterijalnoSkladiste As Short, ByVal SkladisteProizvoda As Short, ByVal VD As Byte, ByVal Nacin As Byte) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.RadniNalozi_NaOsnovuProdaje
            Return MyBase.Channel.RadniNalozi_NaOsnovuProdaje(FirmaID, nizZagsova, naDan, MaterijalnoSkladiste, SkladisteProizvoda, VD, Nacin)
        End Function
        
        ''' <summary>
        ''' Starts RadniNalozi_NaOsnovuProdaje on the channel and returns an IAsyncResult for
        ''' EndRadniNalozi_NaOsnovuProdaje. Completion is signalled only through callback or by
        ''' waiting on that result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRadniNalozi_NaOsnovuProdaje(ByVal FirmaID As String, ByVal nizZagsova As String, ByVal naDan As Date, ByVal MaterijalnoSkladiste As Short, ByVal SkladisteProizvoda As Short, ByVal VD As Byte, ByVal Nacin As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginRadniNalozi_NaOsnovuProdaje
            Return MyBase.Channel.BeginRadniNalozi_NaOsnovuProdaje(FirmaID, nizZagsova, naDan, MaterijalnoSkladiste, SkladisteProizvoda, VD, Nacin, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply arrives, then returns the service's String or rethrows its fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRadniNalozi_NaOsnovuProdaje(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndRadniNalozi_NaOsnovuProdaje
            Return MyBase.Channel.EndRadniNalozi_NaOsnovuProdaje(result)
        End Function
    End Class
End Namespace
