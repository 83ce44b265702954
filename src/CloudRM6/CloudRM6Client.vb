' Exposes each operation of the ICloudRM6 service contract in three forms: a blocking call, a
' Begin/End pair, and an event-based ...Async method with a matching ...Completed event. Blocking
' and Begin/End calls go to the channel that ClientBase opens for the contract. Where the contract
' uses request and response objects, these methods pack the loose arguments into the request and
' unpack the reply into a return value and ByRef outputs. Each ...Async method gives
' ClientBase.InvokeAsync three cached delegates: an OnBegin that reads an Object array of
' arguments by position, an OnEnd that packs the outputs into an Object array, and an OnCompleted
' that raises the event. Argument and result positions must agree between these private helpers,
' the Async methods and the event argument types.
Namespace CloudRM6
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over the members of this class rather than into
    ''' them, so a breakpoint placed inside is needed to stop here. Every Implements method forwards
    ''' to MyBase.Channel, which ClientBase creates on first use. An instance holds that
    ''' communication channel until Close or Abort from ClientBase releases it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudRM6Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM6.ICloudRM6)
        Implements LineWin.CloudRM6.ICloudRM6
        
        ''' <summary>
        ''' Holds the Begin delegate for the PrijedlogVN async path, paired with the End delegate
        ''' and the completion callback below. All three stay Nothing until the first
        ''' PrijedlogVNAsync call fills them. That call and every later one reuse the same instances
        ''' instead of building new delegates per request. Each other operation in this class has
        ''' the same trio of fields with the same life cycle.
        ''' </summary>
        Private onBeginPrijedlogVNDelegate As BeginOperationDelegate
        
        Private onEndPrijedlogVNDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' SendOrPostCallback is the shape InvokeAsync needs for the completion step. It posts that
        ''' callback through the AsyncOperation it creates for each call, and this is how the
        ''' Completed event reaches the caller's synchronization context.
        ''' </summary>
        Private onPrijedlogVNCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKnjizenje_RobnoDelegate As BeginOperationDelegate
        
        Private onEndKnjizenje_RobnoDelegate As EndOperationDelegate
        
        Private onKnjizenje_RobnoCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginFakture_Knjizi_PopulateGridDelegate As BeginOperationDelegate
        
        Private onEndFakture_Knjizi_PopulateGridDelegate As EndOperationDelegate
        
        Private onFakture_Knjizi_PopulateGridCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' These three fields serve the one operation that returns nothing. Its End delegate yields
        ''' Nothing rather than a result array.
        ''' </summary>
        Private onBeginRMDokument_SetKnjizenoDelegate As BeginOperationDelegate
        
        Private onEndRMDokument_SetKnjizenoDelegate As EndOperationDelegate
        
        Private onRMDokument_SetKnjizenoCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateGridInvPeriodicneZagDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridInvPeriodicneZagDelegate As EndOperationDelegate
        
        Private onPopulateGridInvPeriodicneZagCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' These three fields serve PopulateGridInvPeriodicneSta. That operation shares its reply
        ''' shape with PopulateGridInvPeriodicneZag but keeps its own delegates, so the two can run
        ''' at the same time without sharing callbacks.
        ''' </summary>
        Private onBeginPopulateGridInvPeriodicneStaDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridInvPeriodicneStaDelegate As EndOperationDelegate
        
        Private onPopulateGridInvPeriodicneStaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginProvjeraCrvenoVanjskaDelegate As BeginOperationDelegate
        
        Private onEndProvjeraCrvenoVanjskaDelegate As EndOperationDelegate
        
        Private onProvjeraCrvenoVanjskaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginVitrine_PopulateGridDelegate As BeginOperationDelegate
        
        Private onEndVitrine_PopulateGridDelegate As EndOperationDelegate
        
        Private onVitrine_PopulateGridCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginVitrine_SnimiDelegate As BeginOperationDelegate
        
        Private onEndVitrine_SnimiDelegate As EndOperationDelegate
        
        Private onVitrine_SnimiCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' These three fields serve Vitrine_Brisi. Like every trio here, they are filled lazily by
        ''' the Async method and never cleared.
        ''' </summary>
        Private onBeginVitrine_BrisiDelegate As BeginOperationDelegate
        
        Private onEndVitrine_BrisiDelegate As EndOperationDelegate
        
        Private onVitrine_BrisiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginNarudzbeDob_RadniNalogDelegate As BeginOperationDelegate
        
        Private onEndNarudzbeDob_RadniNalogDelegate As EndOperationDelegate
        
        Private onNarudzbeDob_RadniNalogCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Raised only on the ...Async path, never by the blocking or Begin/End methods. Handlers
        ''' receive the unpacked results together with the error, the cancellation flag and the
        ''' userState that InvokeAsync reports.
        ''' </summary>
        Public Event PrijedlogVNCompleted As System.EventHandler(Of LineWin.CloudRM6.PrijedlogVNCompletedEventArgs)
        
        Public Event Knjizenje_RobnoCompleted As System.EventHandler(Of LineWin.CloudRM6.Knjizenje_RobnoCompletedEventArgs)
        
        Public Event Fakture_Knjizi_PopulateGridCompleted As System.EventHandler(Of LineWin.CloudRM6.Fakture_Knjizi_PopulateGridCompletedEventArgs)
        
        ''' <summary>
        ''' Uses the plain AsyncCompletedEventArgs because RMDokument_SetKnjizeno returns nothing,
        ''' so there is no result to carry.
        ''' </summary>
        Public Event RMDokument_SetKnjizenoCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event PopulateGridInvPeriodicneZagCompleted As System.EventHandler(Of LineWin.CloudRM6.PopulateGridInvPeriodicneZagCompletedEventArgs)
        
        Public Event PopulateGridInvPeriodicneStaCompleted As System.EventHandler(Of LineWin.CloudRM6.PopulateGridInvPeriodicneStaCompletedEventArgs)
        
        Public Event ProvjeraCrvenoVanjskaCompleted As System.EventHandler(Of LineWin.CloudRM6.ProvjeraCrvenoVanjskaCompletedEventArgs)
        
        Public Event Vitrine_PopulateGridCompleted As System.EventHandler(Of LineWin.CloudRM6.Vitrine_PopulateGridCompletedEventArgs)
        
        Public Event Vitrine_SnimiCompleted As System.EventHandler(Of LineWin.CloudRM6.Vitrine_SnimiCompletedEventArgs)
        
        Public Event Vitrine_BrisiCompleted As System.EventHandler(Of LineWin.CloudRM6.Vitrine_BrisiCompletedEventArgs)
        
        Public Event NarudzbeDob_RadniNalogCompleted As System.EventHandler(Of LineWin.CloudRM6.NarudzbeDob_RadniNalogCompletedEventArgs)
        
        ''' <summary>
        ''' With no arguments, ClientBase looks in the application configuration for the client
        ''' endpoint of this contract. Construction fails if the configuration has no such endpoint
        ''' or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName selects the client endpoint element whose name attribute
        ''' matches. Its configured binding and address are used as they are.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the same named endpoint, but remoteAddress replaces the configured address. As a
        ''' string, remoteAddress must parse as an absolute URI, or construction throws.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, except the address arrives already built as an
        ''' EndpointAddress, which can also carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no client endpoint entry in configuration, because the binding and the address are
        ''' both supplied in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Raw contract form, which takes and returns the RequestVN and ResponseVN wrappers.
        ''' EditorBrowsable Advanced hides it from IntelliSense by default, so callers normally see
        ''' the loose-parameter overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PrijedlogVN(ByVal request As LineWin.CloudRM6.RequestVN) As LineWin.CloudRM6.ResponseVN Implements LineWin.CloudRM6.ICloudRM6.PrijedlogVN
            Return MyBase.Channel.PrijedlogVN(request)
        End Function
        
        ''' <summary>
        ''' Packs the four inputs into a RequestVN and sends it through the contract interface, so
        ''' the call lands in the Implements overload above. It then splits the ResponseVN: NoviBroj
        ''' goes out through the ByRef parameter and Odgovor becomes the return value. A
        ''' communication error or a service error surfaces as an exception from this call. In that
        ''' case NoviBroj keeps whatever the caller passed in.
        ''' </summary>
        Public Function PrijedlogVN(ByVal FirmaID As String, ByVal SkladID As Short, ByVal VD As Short, ByVal Godina As Short, <System.Runtime.InteropServices.OutAttribute()> ByRef NoviBroj As String) As String
            Dim inValue As LineWin.CloudRM6.RequestVN = New LineWin.CloudRM6.RequestVN()
            inValue.FirmaID = FirmaID
            inValue.SkladID = SkladID
            inValue.VD = VD
            inValue.Godina = Godina
            ' Casting Me to ICloudRM6 routes the call to the Implements method, which forwards the
            ' request object to MyBase.Channel.
            Dim retVal As LineWin.CloudRM6.ResponseVN = CType(Me,LineWin.CloudRM6.ICloudRM6).PrijedlogVN(inValue)
            NoviBroj = retVal.NoviBroj
            Return retVal.Odgovor
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrijedlogVN(ByVal request As LineWin.CloudRM6.RequestVN, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM6.ICloudRM6.BeginPrijedlogVN
            Return MyBase.Channel.BeginPrijedlogVN(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same RequestVN as the blocking overload and starts the call without waiting.
        ''' callback runs when the reply or an error arrives, and asyncState comes back as
        ''' IAsyncResult.AsyncState. The outcome, or the exception, is only obtained by passing the
        ''' returned IAsyncResult to EndPrijedlogVN.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrijedlogVN(ByVal FirmaID As String, ByVal SkladID As Short, ByVal VD As Short, ByVal Godina As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM6.RequestVN = New LineWin.CloudRM6.RequestVN()
            inValue.FirmaID = FirmaID
            inValue.SkladID = SkladID
            inValue.VD = VD
            inValue.Godina = Godina
            Return CType(Me,LineWin.CloudRM6.ICloudRM6).BeginPrijedlogVN(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrijedlogVN(ByVal result As System.IAsyncResult) As LineWin.CloudRM6.ResponseVN Implements LineWin.CloudRM6.ICloudRM6.EndPrijedlogVN
            Return MyBase.Channel.EndPrijedlogVN(result)
        End Function
        
        ''' <summary>
        ''' Completes a call started by either BeginPrijedlogVN overload. The reply is the same
        ''' ResponseVN, so NoviBroj and Odgovor are split exactly as in the blocking overload. A
        ''' failed remote call throws here, not from Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrijedlogVN(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef NoviBroj As String) As String
            Dim retVal As LineWin.CloudRM6.ResponseVN = CType(Me,LineWin.CloudRM6.ICloudRM6).EndPrijedlogVN(result)
            NoviBroj = retVal.NoviBroj
            Return retVal.Odgovor
        End Function
        
        ''' <summary>
        ''' Begin delegate for InvokeAsync. inValues is the array built in PrijedlogVNAsync, so
        ''' indexes 0 to 3 must stay FirmaID, SkladID, VD and Godina in that order. If that array
        ''' were reordered without changing this method, each parameter would receive the wrong
        ''' value. For example, a SkladID of 3 is boxed as a Short at index 1 and cast back to Short
        ''' here.
        ''' </summary>
        Private Function OnBeginPrijedlogVN(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim SkladID As Short = CType(inValues(1),Short)
            Dim VD As Short = CType(inValues(2),Short)
            Dim Godina As Short = CType(inValues(3),Short)
            Return Me.BeginPrijedlogVN(FirmaID, SkladID, VD, Godina, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate for InvokeAsync. GetDefaultValueForInitialization gives the ByRef local its
        ''' default, Nothing for a String, before EndPrijedlogVN overwrites it from the reply. The
        ''' returned array becomes e.Results: NoviBroj sits at index 0 and the Odgovor string at
        ''' index 1, and PrijedlogVNCompletedEventArgs receives them in that order.
        ''' </summary>
        Private Function OnEndPrijedlogVN(ByVal result As System.IAsyncResult) As Object()
            Dim NoviBroj As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As String = Me.EndPrijedlogVN(result, NoviBroj)
            Return New Object() {NoviBroj, retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback that InvokeAsync posts. PrijedlogVNCompletedEvent is the hidden
        ''' field VB declares behind the PrijedlogVNCompleted event. Testing it for Nothing skips
        ''' building event arguments when no handler is attached. On this path, state is the
        ''' InvokeAsyncCompletedEventArgs that InvokeAsync posts, which the cast expects.
        ''' </summary>
        Private Sub OnPrijedlogVNCompleted(ByVal state As Object)
            If (Not (Me.PrijedlogVNCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM6.ICloudRM6).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM6.ICloudRM6).InvokeAsyncCompletedEventArgs)
                ' Copies Results, Error, Cancelled and UserState across unchanged. If the End
                ' delegate threw, InvokeAsync has already caught the exception, so it arrives here
                ' as e.Error instead of escaping to the caller.
                RaiseEvent PrijedlogVNCompleted(Me, New LineWin.CloudRM6.PrijedlogVNCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState. With no userState, a handler cannot tell apart several
        ''' PrijedlogVN calls that are in flight at once.
        ''' </summary>
        Public Overloads Sub PrijedlogVNAsync(ByVal FirmaID As String, ByVal SkladID As Short, ByVal VD As Short, ByVal Godina As Short)
            Me.PrijedlogVNAsync(FirmaID, SkladID, VD, Godina, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call and returns at once; the result arrives through PrijedlogVNCompleted.
        ''' The three delegate fields are filled on first use and reused after that. The arguments
        ''' are boxed into an Object array in a fixed order, which OnBeginPrijedlogVN reads back by
        ''' index. userState is returned as e.UserState, so one handler can match each reply to its
        ''' call.
        ''' </summary>
        Public Overloads Sub PrijedlogVNAsync(ByVal FirmaID As String, ByVal SkladID As Short, ByVal VD As Short, ByVal Godina As Short, ByVal userState As Object)
            If (Me.onBeginPrijedlogVNDelegate Is Nothing) Then
                Me.onBeginPrijedlogVNDelegate = AddressOf Me.OnBeginPrijedlogVN
            End If
            If (Me.onEndPrijedlogVNDelegate Is Nothing) Then
                Me.onEndPrijedlogVNDelegate = AddressOf Me.OnEndPrijedlogVN
            End If
            If (Me.onPrijedlogVNCompletedDelegate Is Nothing) Then
                Me.onPrijedlogVNCompletedDelegate = AddressOf Me.OnPrijedlogVNCompleted
            End If
            ' InvokeAsync calls the Begin delegate with the array, calls the End delegate when the
            ' channel completes, and then posts the completion delegate through the AsyncOperation
            ' made for this call. In a desktop application that starts the call on the UI thread,
            ' the event therefore runs on that thread.
            MyBase.InvokeAsync(Me.onBeginPrijedlogVNDelegate, New Object() {FirmaID, SkladID, VD, Godina}, Me.onEndPrijedlogVNDelegate, Me.onPrijedlogVNCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Raw contract form for Knjizenje_Robno, which takes a complete KnjizenjeRequest and
        ''' returns the whole RobnoResponse without unpacking it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Knjizenje_Robno(ByVal request As LineWin.CloudRM6.KnjizenjeRequest) As LineWin.CloudRM6.RobnoResponse Implements LineWin.CloudRM6.ICloudRM6.Knjizenje_Robno
            Return MyBase.Channel.Knjizenje_Robno(request)
        End Function
        
        ''' <summary>
        ''' Copies all fourteen inputs, including the DTKnjizi DataTable, into one KnjizenjeRequest
        ''' and sends it as a single message. From the RobnoResponse, sMessage leaves through the
        ''' ByRef parameter and retDS is returned as the DataTable. A failed call throws and leaves
        ''' sMessage as the caller passed it.
        ''' </summary>
        Public Function Knjizenje_Robno(ByVal FirmaID As String, ByVal DTKnjizi As System.Data.DataTable, ByVal VD As Short, ByVal VN As String, ByVal Nalog As String, ByVal DatumNaloga As Date, ByVal Opis As String, ByVal myGZ As Short, ByVal myGNC As Short, ByVal knjiziGK As Boolean, ByVal MPKupac As String, ByVal AzurirajVPCMPC As Boolean, ByVal ZbirnoKnjizenje As Boolean, ByVal IsHotel As Short, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRM6.KnjizenjeRequest = New LineWin.CloudRM6.KnjizenjeRequest()
            inValue.FirmaID = FirmaID
            inValue.DTKnjizi = DTKnjizi
            inValue.VD = VD
            inValue.VN = VN
            inValue.Nalog = Nalog
            inValue.DatumNaloga = DatumNaloga
            inValue.Opis = Opis
            inValue.myGZ = myGZ
            inValue.myGNC = myGNC
            inValue.knjiziGK = knjiziGK
            inValue.MPKupac = MPKupac
            inValue.AzurirajVPCMPC = AzurirajVPCMPC
            inValue.ZbirnoKnjizenje = ZbirnoKnjizenje
            inValue.IsHotel = IsHotel
            Dim retVal As LineWin.CloudRM6.RobnoResponse = CType(Me,LineWin.CloudRM6.ICloudRM6).Knjizenje_Robno(inValue)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKnjizenje_Robno(ByVal request As LineWin.CloudRM6.KnjizenjeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM6.ICloudRM6.BeginKnjizenje_Robno
            Return MyBase.Channel.BeginKnjizenje_Robno(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the request exactly as the blocking overload does and then starts the send.
        ''' Passing the returned IAsyncResult to EndKnjizenje_Robno yields the table and sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKnjizenje_Robno(ByVal FirmaID As String, ByVal DTKnjizi As System.Data.DataTable, ByVal VD As Short, ByVal VN As String, ByVal Nalog As String, ByVal DatumNaloga As Date, ByVal Opis As String, ByVal myGZ As Short, ByVal myGNC As Short, ByVal knjiziGK As Boolean, ByVal MPKupac As String, ByVal AzurirajVPCMPC As Boolean, ByVal ZbirnoKnjizenje As Boolean, ByVal IsHotel As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM6.KnjizenjeRequest = New LineWin.CloudRM6.KnjizenjeRequest()
            inValue.FirmaID = FirmaID
            inValue.DTKnjizi = DTKnjizi
            inValue.VD = VD
            inValue.VN = VN
            inValue.Nalog = Nalog
            inValue.DatumNaloga = DatumNaloga
            inValue.Opis = Opis
            inValue.myGZ = myGZ
            inValue.myGNC = myGNC
            inValue.knjiziGK = knjiziGK
            inValue.MPKupac = MPKupac
            inValue.AzurirajVPCMPC = AzurirajVPCMPC
            inValue.ZbirnoKnjizenje = ZbirnoKnjizenje
            inValue.IsHotel = IsHotel
            Return CType(Me,LineWin.CloudRM6.ICloudRM6).BeginKnjizenje_Robno(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKnjizenje_Robno(ByVal result As System.IAsyncResult) As LineWin.CloudRM6.RobnoResponse Implements LineWin.CloudRM6.ICloudRM6.EndKnjizenje_Robno
            Return MyBase.Channel.EndKnjizenje_Robno(result)
        End Function
        
        ''' <summary>
        ''' sMessage and the returned table come from the same RobnoResponse, so both reflect one
        ''' reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKnjizenje_Robno(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRM6.RobnoResponse = CType(Me,LineWin.CloudRM6.ICloudRM6).EndKnjizenje_Robno(result)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Reads the fourteen arguments back from the positions where Knjizenje_RobnoAsync wrote
        ''' them, from FirmaID at index 0 through IsHotel at index 13. Only the matching indexes
        ''' here and in the array literal keep this order. A parameter added in one place must
        ''' therefore be added at the same index in the other. For instance, knjiziGK is the tenth
        ''' value, at index 9, and is cast back to Boolean.
        ''' </summary>
        Private Function OnBeginKnjizenje_Robno(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim DTKnjizi As System.Data.DataTable = CType(inValues(1),System.Data.DataTable)
            Dim VD As Short = CType(inValues(2),Short)
            Dim VN As String = CType(inValues(3),String)
            Dim Nalog As String = CType(inValues(4),String)
            Dim DatumNaloga As Date = CType(inValues(5),Date)
            Dim Opis As String = CType(inValues(6),String)
            Dim myGZ As Short = CType(inValues(7),Short)
            Dim myGNC As Short = CType(inValues(8),Short)
            Dim knjiziGK As Boolean = CType(inValues(9),Boolean)
            Dim MPKupac As String = CType(inValues(10),String)
            Dim AzurirajVPCMPC As Boolean = CType(inValues(11),Boolean)
            Dim ZbirnoKnjizenje As Boolean = CType(inValues(12),Boolean)
            Dim IsHotel As Short = CType(inValues(13),Short)
            Return Me.BeginKnjizenje_Robno(FirmaID, DTKnjizi, VD, VN, Nalog, DatumNaloga, Opis, myGZ, myGNC, knjiziGK, MPKupac, AzurirajVPCMPC, ZbirnoKnjizenje, IsHotel, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The results come back as sMessage at index 0 and the DataTable at index 1.
        ''' Knjizenje_RobnoCompletedEventArgs receives them in that order.
        ''' </summary>
        Private Function OnEndKnjizenje_Robno(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndKnjizenje_Robno(result, sMessage)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Same pattern as OnPrijedlogVNCompleted: when no handler is attached, no event arguments
        ''' are built and the result is dropped.
        ''' </summary>
        Private Sub OnKnjizenje_RobnoCompleted(ByVal state As Object)
            If (Not (Me.Knjizenje_RobnoCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM6.ICloudRM6).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM6.ICloudRM6).InvokeAsyncCompletedEventArgs)
                RaiseEvent Knjizenje_RobnoCompleted(Me, New LineWin.CloudRM6.Knjizenje_RobnoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Knjizenje_RobnoAsync(ByVal FirmaID As String, ByVal DTKnjizi As System.Data.DataTable, ByVal VD As Short, ByVal VN As String, ByVal Nalog As String, ByVal DatumNaloga As Date, ByVal Opis As String, ByVal myGZ As Short, ByVal myGNC As Short, ByVal knjiziGK As Boolean, ByVal MPKupac As String, ByVal AzurirajVPCMPC As Boolean, ByVal ZbirnoKnjizenje As Boolean, ByVal IsHotel As Short)
            Me.Knjizenje_RobnoAsync(FirmaID, DTKnjizi, VD, VN, Nalog, DatumNaloga, Opis, myGZ, myGNC, knjiziGK, MPKupac, AzurirajVPCMPC, ZbirnoKnjizenje, IsHotel, Nothing)
        End Sub
        
        ''' <summary>
        ''' Boxes the fourteen arguments in the order OnBeginKnjizenje_Robno unpacks them. The
        ''' Short, Boolean and Date values become Object here and are converted back there. The
        ''' DataTable travels in the array as a reference.
        ''' </summary>
        Public Overloads Sub Knjizenje_RobnoAsync(ByVal FirmaID As String, ByVal DTKnjizi As System.Data.DataTable, ByVal VD As Short, ByVal VN As String, ByVal Nalog As String, ByVal DatumNaloga As Date, ByVal Opis As String, ByVal myGZ As Short, ByVal myGNC As Short, ByVal knjiziGK As Boolean, ByVal MPKupac As String, ByVal AzurirajVPCMPC As Boolean, ByVal ZbirnoKnjizenje As Boolean, ByVal IsHotel As Short, ByVal userState As Object)
            If (Me.onBeginKnjizenje_RobnoDelegate Is Nothing) Then
                Me.onBeginKnjizenje_RobnoDelegate = AddressOf Me.OnBeginKnjizenje_Robno
            End If
            If (Me.onEndKnjizenje_RobnoDelegate Is Nothing) Then
                Me.onEndKnjizenje_RobnoDelegate = AddressOf Me.OnEndKnjizenje_Robno
            End If
            If (Me.onKnjizenje_RobnoCompletedDelegate Is Nothing) Then
                Me.onKnjizenje_RobnoCompletedDelegate = AddressOf Me.OnKnjizenje_RobnoCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginKnjizenje_RobnoDelegate, New Object() {FirmaID, DTKnjizi, VD, VN, Nalog, DatumNaloga, Opis, myGZ, myGNC, knjiziGK, MPKupac, AzurirajVPCMPC, ZbirnoKnjizenje, IsHotel}, Me.onEndKnjizenje_RobnoDelegate, Me.onKnjizenje_RobnoCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' This operation has no request wrapper. FirmaID and Skladiste go straight to the channel,
        ''' and the reply is a whole DataSet, so there are no ByRef outputs to unpack.
        ''' </summary>
        Public Function Fakture_Knjizi_PopulateGrid(ByVal FirmaID As String, ByVal Skladiste As Short) As System.Data.DataSet Implements LineWin.CloudRM6.ICloudRM6.Fakture_Knjizi_PopulateGrid
            Return MyBase.Channel.Fakture_Knjizi_PopulateGrid(FirmaID, Skladiste)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakture_Knjizi_PopulateGrid(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM6.ICloudRM6.BeginFakture_Knjizi_PopulateGrid
            Return MyBase.Channel.BeginFakture_Knjizi_PopulateGrid(FirmaID, Skladiste, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFakture_Knjizi_PopulateGrid(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM6.ICloudRM6.EndFakture_Knjizi_PopulateGrid
            Return MyBase.Channel.EndFakture_Knjizi_PopulateGrid(result)
        End Function
        
        ''' <summary>
        ''' Index 0 holds FirmaID and index 1 holds Skladiste, matching the two-element array built
        ''' in Fakture_Knjizi_PopulateGridAsync.
        ''' </summary>
        Private Function OnBeginFakture_Knjizi_PopulateGrid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Skladiste As Short = CType(inValues(1),Short)
            Return Me.BeginFakture_Knjizi_PopulateGrid(FirmaID, Skladiste, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' With a single return value, the results array has one element: the DataSet at index 0.
        ''' </summary>
        Private Function OnEndFakture_Knjizi_PopulateGrid(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndFakture_Knjizi_PopulateGrid(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnFakture_Knjizi_PopulateGridCompleted(ByVal state As Object)
            If (Not (Me.Fakture_Knjizi_PopulateGridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM6.ICloudRM6).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM6.ICloudRM6).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fakture_Knjizi_PopulateGridCompleted(Me, New LineWin.CloudRM6.Fakture_Knjizi_PopulateGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Fakture_Knjizi_PopulateGridAsync(ByVal FirmaID As String, ByVal Skladiste As Short)
            Me.Fakture_Knjizi_PopulateGridAsync(FirmaID, Skladiste, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy delegate setup as the other Async methods. The DataSet reaches the
        ''' handler as the single element of e.Results, wrapped by
        ''' Fakture_Knjizi_PopulateGridCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub Fakture_Knjizi_PopulateGridAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal userState As Object)
            If (Me.onBeginFakture_Knjizi_PopulateGridDelegate Is Nothing) Then
                Me.onBeginFakture_Knjizi_PopulateGridDelegate = AddressOf Me.OnBeginFakture_Knjizi_PopulateGrid
            End If
            If (Me.onEndFakture_Knjizi_PopulateGridDelegate Is Nothing) Then
                Me.onEndFakture_Knjizi_PopulateGridDelegate = AddressOf Me.OnEndFakture_Knjizi_PopulateGrid
            End If
            If (Me.onFakture_Knjizi_PopulateGridCompletedDelegate Is Nothing) Then
                Me.onFakture_Knjizi_PopulateGridCompletedDelegate = AddressOf Me.OnFakture_Knjizi_PopulateGridCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginFakture_Knjizi_PopulateGridDelegate, New Object() {FirmaID, Skladiste}, Me.onEndFakture_Knjizi_PopulateGridDelegate, Me.onFakture_Knjizi_PopulateGridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns nothing. FirmaID, ZagID and Knjizeno go straight to the channel, and an error
        ''' from the call surfaces as an exception.
        ''' </summary>
        Public Sub RMDokument_SetKnjizeno(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Knjizeno As Short) Implements LineWin.CloudRM6.ICloudRM6.RMDokument_SetKnjizeno
            MyBase.Channel.RMDokument_SetKnjizeno(FirmaID, ZagID, Knjizeno)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRMDokument_SetKnjizeno(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Knjizeno As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM6.ICloudRM6.BeginRMDokument_SetKnjizeno
            Return MyBase.Channel.BeginRMDokument_SetKnjizeno(FirmaID, ZagID, Knjizeno, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndRMDokument_SetKnjizeno(ByVal result As System.IAsyncResult) Implements LineWin.CloudRM6.ICloudRM6.EndRMDokument_SetKnjizeno
            MyBase.Channel.EndRMDokument_SetKnjizeno(result)
        End Sub
        
        ''' <summary>
        ''' Index 1 is an Integer, not a Short like Knjizeno at index 2. The array built in
        ''' RMDokument_SetKnjizenoAsync boxes each value with its own parameter type, and these
        ''' casts expect exactly those types.
        ''' </summary>
        Private Function OnBeginRMDokument_SetKnjizeno(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Knjizeno As Short = CType(inValues(2),Short)
            Return Me.BeginRMDokument_SetKnjizeno(FirmaID, ZagID, Knjizeno, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Calls End only to complete the call and surface any exception, which InvokeAsync then
        ''' reports as e.Error. Returns Nothing because there are no results.
        ''' </summary>
        Private Function OnEndRMDokument_SetKnjizeno(ByVal result As System.IAsyncResult) As Object()
            Me.EndRMDokument_SetKnjizeno(result)
            Return Nothing
        End Function
        
        Private Sub OnRMDokument_SetKnjizenoCompleted(ByVal state As Object)
            If (Not (Me.RMDokument_SetKnjizenoCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM6.ICloudRM6).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM6.ICloudRM6).InvokeAsyncCompletedEventArgs)
                ' Builds plain AsyncCompletedEventArgs and drops e.Results, which is Nothing for
                ' this operation.
                RaiseEvent RMDokument_SetKnjizenoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub RMDokument_SetKnjizenoAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Knjizeno As Short)
            Me.RMDokument_SetKnjizenoAsync(FirmaID, ZagID, Knjizeno, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup. The completed handler gets only the error, the cancellation
        ''' flag and userState.
        ''' </summary>
        Public Overloads Sub RMDokument_SetKnjizenoAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Knjizeno As Short, ByVal userState As Object)
            If (Me.onBeginRMDokument_SetKnjizenoDelegate Is Nothing) Then
                Me.onBeginRMDokument_SetKnjizenoDelegate = AddressOf Me.OnBeginRMDokument_SetKnjizeno
            End If
            If (Me.onEndRMDokument_SetKnjizenoDelegate Is Nothing) Then
                Me.onEndRMDokument_SetKnjizenoDelegate = AddressOf Me.OnEndRMDokument_SetKnjizeno
            End If
            If (Me.onRMDokument_SetKnjizenoCompletedDelegate Is Nothing) Then
                Me.onRMDokument_SetKnjizenoCompletedDelegate = AddressOf Me.OnRMDokument_SetKnjizenoCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginRMDokument_SetKnjizenoDelegate, New Object() {FirmaID, ZagID, Knjizeno}, Me.onEndRMDokument_SetKnjizenoDelegate, Me.onRMDokument_SetKnjizenoCompletedDelegate, userState)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridInvPeriodicneZag(ByVal request As LineWin.CloudRM6.PopulateZagRequeestKratki) As LineWin.CloudRM6.RobnoResponseByte Implements LineWin.CloudRM6.ICloudRM6.PopulateGridInvPeriodicneZag
            Return MyBase.Channel.PopulateGridInvPeriodicneZag(request)
        End Function
        
        ''' <summary>
        ''' Sends FirmaID, Godina and Skladiste in a PopulateZagRequeestKratki. From the
        ''' RobnoResponseByte it returns three things: the ImeFajla string as the return value, and
        ''' the Bajtovi byte array and the IsZip flag through ByRef parameters. The bytes are handed
        ''' back as received; nothing in this class reads IsZip or transforms Bajtovi.
        ''' </summary>
        Public Function PopulateGridInvPeriodicneZag(ByVal FirmaID As String, ByVal Godina As Short, ByVal Skladiste As Short, <System.Runtime.InteropServices.OutAttribute()> ByRef Bajtovi As Byte(), <System.Runtime.InteropServices.OutAttribute()> ByRef IsZip As Boolean) As String
            Dim inValue As LineWin.CloudRM6.PopulateZagRequeestKratki = New LineWin.CloudRM6.PopulateZagRequeestKratki()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Skladiste = Skladiste
            Dim retVal As LineWin.CloudRM6.RobnoResponseByte = CType(Me,LineWin.CloudRM6.ICloudRM6).PopulateGridInvPeriodicneZag(inValue)
            Bajtovi = retVal.Bajtovi
            IsZip = retVal.IsZip
            Return retVal.ImeFajla
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridInvPeriodicneZag(ByVal request As LineWin.CloudRM6.PopulateZagRequeestKratki, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM6.ICloudRM6.BeginPopulateGridInvPeriodicneZag
            Return MyBase.Channel.BeginPopulateGridInvPeriodicneZag(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the same request as the blocking overload. The three outputs are only available
        ''' from EndPopulateGridInvPeriodicneZag once the reply arrives.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridInvPeriodicneZag(ByVal FirmaID As String, ByVal Godina As Short, ByVal Skladiste As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM6.PopulateZagRequeestKratki = New LineWin.CloudRM6.PopulateZagRequeestKratki()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Skladiste = Skladiste
            Return CType(Me,LineWin.CloudRM6.ICloudRM6).BeginPopulateGridInvPeriodicneZag(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridInvPeriodicneZag(ByVal result As System.IAsyncResult) As LineWin.CloudRM6.RobnoResponseByte Implements LineWin.CloudRM6.ICloudRM6.EndPopulateGridInvPeriodicneZag
            Return MyBase.Channel.EndPopulateGridInvPeriodicneZag(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the RobnoResponseByte exactly as the blocking overload does, so both paths give
        ''' callers the same three values.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridInvPeriodicneZag(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef Bajtovi As Byte(), <System.Runtime.InteropServices.OutAttribute()> ByRef IsZip As Boolean) As String
            Dim retVal As LineWin.CloudRM6.RobnoResponseByte = CType(Me,LineWin.CloudRM6.ICloudRM6).EndPopulateGridInvPeriodicneZag(result)
            Bajtovi = retVal.Bajtovi
            IsZip = retVal.IsZip
            Return retVal.ImeFajla
        End Function
        
        ''' <summary>
        ''' The three indexes match the array FirmaID, Godina, Skladiste built in
        ''' PopulateGridInvPeriodicneZagAsync.
        ''' </summary>
        Private Function OnBeginPopulateGridInvPeriodicneZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Godina As Short = CType(inValues(1),Short)
            Dim Skladiste As Short = CType(inValues(2),Short)
            Return Me.BeginPopulateGridInvPeriodicneZag(FirmaID, Godina, Skladiste, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Both ByRef locals start at their defaults, Nothing for the array and False for IsZip,
        ''' and the End call overwrites them. The results are ordered Bajtovi, IsZip, ImeFajla, so
        ''' the return value is last, at index 2, and the event argument type must read them in that
        ''' order.
        ''' </summary>
        Private Function OnEndPopulateGridInvPeriodicneZag(ByVal result As System.IAsyncResult) As Object()
            Dim Bajtovi() As Byte = Me.GetDefaultValueForInitialization(Of Byte())
            Dim IsZip As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)
            Dim ImeFajla As String = Me.EndPopulateGridInvPeriodicneZag(result, Bajtovi, IsZip)
            Return New Object() {Bajtovi, IsZip, ImeFajla}
        End Function
        
        Private Sub OnPopulateGridInvPeriodicneZagCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridInvPeriodicneZagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM6.ICloudRM6).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM6.ICloudRM6).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridInvPeriodicneZagCompleted(Me, New LineWin.CloudRM6.PopulateGridInvPeriodicneZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub PopulateGridInvPeriodicneZagAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Skladiste As Short)
            Me.PopulateGridInvPeriodicneZagAsync(FirmaID, Godina, Skladiste, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup; the handler receives the three outputs in e.Results.
        ''' </summary>
        Public Overloads Sub PopulateGridInvPeriodicneZagAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Skladiste As Short, ByVal userState As Object)
            If (Me.onBeginPopulateGridInvPeriodicneZagDelegate Is Nothing) Then
                Me.onBeginPopulateGridInvPeriodicneZagDelegate = AddressOf Me.OnBeginPopulateGridInvPeriodicneZag
            End If
            If (Me.onEndPopulateGridInvPeriodicneZagDelegate Is Nothing) Then
                Me.onEndPopulateGridInvPeriodicneZagDelegate = AddressOf Me.OnEndPopulateGridInvPeriodicneZag
            End If
            If (Me.onPopulateGridInvPeriodicneZagCompletedDelegate Is Nothing) Then
                Me.onPopulateGridInvPeriodicneZagCompletedDelegate = AddressOf Me.OnPopulateGridInvPeriodicneZagCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPopulateGridInvPeriodicneZagDelegate, New Object() {FirmaID, Godina, Skladiste}, Me.onEndPopulateGridInvPeriodicneZagDelegate, Me.onPopulateGridInvPeriodicneZagCompletedDelegate, userState)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridInvPeriodicneSta(ByVal request As LineWin.CloudRM6.PopulateInvPeriodicneReq) As LineWin.CloudRM6.RobnoResponseByte Implements LineWin.CloudRM6.ICloudRM6.PopulateGridInvPeriodicneSta
            Return MyBase.Channel.PopulateGridInvPeriodicneSta(request)
        End Function
        
        ''' <summary>
        ''' Uses the same reply type as PopulateGridInvPeriodicneZag, RobnoResponseByte, and splits
        ''' it the same way. The request is a PopulateInvPeriodicneReq that carries Dok and DatDok
        ''' along with FirmaID and Skladiste.
        ''' </summary>
        Public Function PopulateGridInvPeriodicneSta(ByVal FirmaID As String, ByVal Dok As String, ByVal DatDok As Date, ByVal Skladiste As Short, <System.Runtime.InteropServices.OutAttribute()> ByRef Bajtovi As Byte(), <System.Runtime.InteropServices.OutAttribute()> ByRef IsZip As Boolean) As String
            Dim inValue As LineWin.CloudRM6.PopulateInvPeriodicneReq = New LineWin.CloudRM6.PopulateInvPeriodicneReq()
            inValue.FirmaID = FirmaID
            inValue.Dok = Dok
            inValue.DatDok = DatDok
            inValue.Skladiste = Skladiste
            Dim retVal As LineWin.CloudRM6.RobnoResponseByte = CType(Me,LineWin.CloudRM6.ICloudRM6).PopulateGridInvPeriodicneSta(inValue)
            Bajtovi = retVal.Bajtovi
            IsZip = retVal.IsZip
            Return retVal.ImeFajla
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridInvPeriodicneSta(ByVal request As LineWin.CloudRM6.PopulateInvPeriodicneReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM6.ICloudRM6.BeginPopulateGridInvPeriodicneSta
            Return MyBase.Channel.BeginPopulateGridInvPeriodicneSta(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the four fields exactly as the blocking overload does before starting the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridInvPeriodicneSta(ByVal FirmaID As String, ByVal Dok As String, ByVal DatDok As Date, ByVal Skladiste As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM6.PopulateInvPeriodicneReq = New LineWin.CloudRM6.PopulateInvPeriodicneReq()
            inValue.FirmaID = FirmaID
            inValue.Dok = Dok
            inValue.DatDok = DatDok
            inValue.Skladiste = Skladiste
            Return CType(Me,LineWin.CloudRM6.ICloudRM6).BeginPopulateGridInvPeriodicneSta(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridInvPeriodicneSta(ByVal result As System.IAsyncResult) As LineWin.CloudRM6.RobnoResponseByte Implements LineWin.CloudRM6.ICloudRM6.EndPopulateGridInvPeriodicneSta
            Return MyBase.Channel.EndPopulateGridInvPeriodicneSta(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridInvPeriodicneSta(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef Bajtovi As Byte(), <System.Runtime.InteropServices.OutAttribute()> ByRef IsZip As Boolean) As String
            Dim retVal As LineWin.CloudRM6.RobnoResponseByte = CType(Me,LineWin.CloudRM6.ICloudRM6).EndPopulateGridInvPeriodicneSta(result)
            Bajtovi = retVal.Bajtovi
            IsZip = retVal.IsZip
            Return retVal.ImeFajla
        End Function
        
        ''' <summary>
        ''' DatDok sits at index 2 and is cast back to Date, so the array literal in
        ''' PopulateGridInvPeriodicneStaAsync must keep it there.
        ''' </summary>
        Private Function OnBeginPopulateGridInvPeriodicneSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Dok As String = CType(inValues(1),String)
            Dim DatDok As Date = CType(inValues(2),Date)
            Dim Skladiste As Short = CType(inValues(3),Short)
            Return Me.BeginPopulateGridInvPeriodicneSta(FirmaID, Dok, DatDok, Skladiste, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same result order as OnEndPopulateGridInvPeriodicneZag: Bajtovi at 0, IsZip
        ''' at 1 and ImeFajla at 2.
        ''' </summary>
        Private Function OnEndPopulateGridInvPeriodicneSta(ByVal result As System.IAsyncResult) As Object()
            Dim Bajtovi() As Byte = Me.GetDefaultValueForInitialization(Of Byte())
            Dim IsZip As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)
            Dim ImeFajla As String = Me.EndPopulateGridInvPeriodicneSta(result, Bajtovi, IsZip)
            Return New Object() {Bajtovi, IsZip, ImeFajla}
        End Function
        
        Private Sub OnPopulateGridInvPeriodicneStaCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridInvPeriodicneStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM6.ICloudRM6).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM6.ICloudRM6).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridInvPeriodicneStaCompleted(Me, New LineWin.CloudRM6.PopulateGridInvPeriodicneStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub PopulateGridInvPeriodicneStaAsync(ByVal FirmaID As String, ByVal Dok As String, ByVal DatDok As Date, ByVal Skladiste As Short)
            Me.PopulateGridInvPeriodicneStaAsync(FirmaID, Dok, DatDok, Skladiste, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup. The four arguments are boxed in the order
        ''' OnBeginPopulateGridInvPeriodicneSta reads them.
        ''' </summary>
        Public Overloads Sub PopulateGridInvPeriodicneStaAsync(ByVal FirmaID As String, ByVal Dok As String, ByVal DatDok As Date, ByVal Skladiste As Short, ByVal userState As Object)
            If (Me.onBeginPopulateGridInvPeriodicneStaDelegate Is Nothing) Then
                Me.onBeginPopulateGridInvPeriodicneStaDelegate = AddressOf Me.OnBeginPopulateGridInvPeriodicneSta
            End If
            If (Me.onEndPopulateGridInvPeriodicneStaDelegate Is Nothing) Then
                Me.onEndPopulateGridInvPeriodicneStaDelegate = AddressOf Me.OnEndPopulateGridInvPeriodicneSta
            End If
            If (Me.onPopulateGridInvPeriodicneStaCompletedDelegate Is Nothing) Then
                Me.onPopulateGridInvPeriodicneStaCompletedDelegate = AddressOf Me.OnPopulateGridInvPeriodicneStaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPopulateGridInvPeriodicneStaDelegate, New Object() {FirmaID, Dok, DatDok, Skladiste}, Me.onEndPopulateGridInvPeriodicneStaDelegate, Me.onPopulateGridInvPeriodicneStaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' DS is sent as a parameter of the call. The service answers with a single String, which
        ''' is also the only element of the async results.
        ''' </summary>
        Public Function ProvjeraCrvenoVanjska(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String Implements LineWin.CloudRM6.ICloudRM6.ProvjeraCrvenoVanjska
            Return MyBase.Channel.ProvjeraCrvenoVanjska(FirmaID, DS)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginProvjeraCrvenoVanjska(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM6.ICloudRM6.BeginProvjeraCrvenoVanjska
            Return MyBase.Channel.BeginProvjeraCrvenoVanjska(FirmaID, DS, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndProvjeraCrvenoVanjska(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM6.ICloudRM6.EndProvjeraCrvenoVanjska
            Return MyBase.Channel.EndProvjeraCrvenoVanjska(result)
        End Function
        
        Private Function OnBeginProvjeraCrvenoVanjska(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim DS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Return Me.BeginProvjeraCrvenoVanjska(FirmaID, DS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The string reply becomes e.Results at index 0.
        ''' </summary>
        Private Function OnEndProvjeraCrvenoVanjska(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndProvjeraCrvenoVanjska(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnProvjeraCrvenoVanjskaCompleted(ByVal state As Object)
            If (Not (Me.ProvjeraCrvenoVanjskaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM6.ICloudRM6).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM6.ICloudRM6).InvokeAsyncCompletedEventArgs)
                RaiseEvent ProvjeraCrvenoVanjskaCompleted(Me, New LineWin.CloudRM6.ProvjeraCrvenoVanjskaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub ProvjeraCrvenoVanjskaAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet)
            Me.ProvjeraCrvenoVanjskaAsync(FirmaID, DS, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup. FirmaID and DS travel at indexes 0 and 1.
        ''' </summary>
        Public Overloads Sub ProvjeraCrvenoVanjskaAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginProvjeraCrvenoVanjskaDelegate Is Nothing) Then
                Me.onBeginProvjeraCrvenoVanjskaDelegate = AddressOf Me.OnBeginProvjeraCrvenoVanjska
            End If
            If (Me.onEndProvjeraCrvenoVanjskaDelegate Is Nothing) Then
                Me.onEndProvjeraCrvenoVanjskaDelegate = AddressOf Me.OnEndProvjeraCrvenoVanjska
            End If
            If (Me.onProvjeraCrvenoVanjskaCompletedDelegate Is Nothing) Then
                Me.onProvjeraCrvenoVanjskaCompletedDelegate = AddressOf Me.OnProvjeraCrvenoVanjskaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginProvjeraCrvenoVanjskaDelegate, New Object() {FirmaID, DS}, Me.onEndProvjeraCrvenoVanjskaDelegate, Me.onProvjeraCrvenoVanjskaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' sMsg is ByRef: its current value is sent, and the reply's value replaces it when the
        ''' call returns. The DataSet is the return value.
        ''' </summary>
        Public Function Vitrine_PopulateGrid(ByVal FirmaID As String, ByRef sMsg As String) As System.Data.DataSet Implements LineWin.CloudRM6.ICloudRM6.Vitrine_PopulateGrid
            Return MyBase.Channel.Vitrine_PopulateGrid(FirmaID, sMsg)
        End Function
        
        ''' <summary>
        ''' sMsg is passed on to the channel's Begin. The reply's sMsg is delivered through the
        ''' ByRef parameter of EndVitrine_PopulateGrid.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginVitrine_PopulateGrid(ByVal FirmaID As String, ByRef sMsg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM6.ICloudRM6.BeginVitrine_PopulateGrid
            Return MyBase.Channel.BeginVitrine_PopulateGrid(FirmaID, sMsg, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unlike the other End methods, sMsg comes before result, following the contract
        ''' signature.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndVitrine_PopulateGrid(ByRef sMsg As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM6.ICloudRM6.EndVitrine_PopulateGrid
            Return MyBase.Channel.EndVitrine_PopulateGrid(sMsg, result)
        End Function
        
        ''' <summary>
        ''' sMsg is copied into a local before the Begin call, so anything written to it stays in
        ''' this method. The value a handler sees comes from OnEndVitrine_PopulateGrid.
        ''' </summary>
        Private Function OnBeginVitrine_PopulateGrid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim sMsg As String = CType(inValues(1),String)
            Return Me.BeginVitrine_PopulateGrid(FirmaID, sMsg, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The results are sMsg from the reply at index 0 and the DataSet at index 1.
        ''' </summary>
        Private Function OnEndVitrine_PopulateGrid(ByVal result As System.IAsyncResult) As Object()
            Dim sMsg As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndVitrine_PopulateGrid(sMsg, result)
            Return New Object() {sMsg, retVal}
        End Function
        
        Private Sub OnVitrine_PopulateGridCompleted(ByVal state As Object)
            If (Not (Me.Vitrine_PopulateGridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM6.ICloudRM6).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM6.ICloudRM6).InvokeAsyncCompletedEventArgs)
                RaiseEvent Vitrine_PopulateGridCompleted(Me, New LineWin.CloudRM6.Vitrine_PopulateGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes sMsg by value, unlike the blocking method. The reply's sMsg comes back through the
        ''' Completed event's results, not through the caller's variable.
        ''' </summary>
        Public Overloads Sub Vitrine_PopulateGridAsync(ByVal FirmaID As String, ByVal sMsg As String)
            Me.Vitrine_PopulateGridAsync(FirmaID, sMsg, Nothing)
        End Sub
        
        Public Overloads Sub Vitrine_PopulateGridAsync(ByVal FirmaID As String, ByVal sMsg As String, ByVal userState As Object)
            If (Me.onBeginVitrine_PopulateGridDelegate Is Nothing) Then
                Me.onBeginVitrine_PopulateGridDelegate = AddressOf Me.OnBeginVitrine_PopulateGrid
            End If
            If (Me.onEndVitrine_PopulateGridDelegate Is Nothing) Then
                Me.onEndVitrine_PopulateGridDelegate = AddressOf Me.OnEndVitrine_PopulateGrid
            End If
            If (Me.onVitrine_PopulateGridCompletedDelegate Is Nothing) Then
                Me.onVitrine_PopulateGridCompletedDelegate = AddressOf Me.OnVitrine_PopulateGridCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginVitrine_PopulateGridDelegate, New Object() {FirmaID, sMsg}, Me.onEndVitrine_PopulateGridDelegate, Me.onVitrine_PopulateGridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends FirmaID, sMsg, ID and six strings, and returns the service's Integer. As in
        ''' Vitrine_PopulateGrid, sMsg is sent and then replaced by the reply's value.
        ''' </summary>
        Public Function Vitrine_Snimi(ByVal FirmaID As String, ByRef sMsg As String, ByVal ID As Integer, ByVal SerBr As String, ByVal Vrsta As String, ByVal Tip As String, ByVal Status As String, ByVal Smjestaj As String, ByVal Napomena As String) As Integer Implements LineWin.CloudRM6.ICloudRM6.Vitrine_Snimi
            Return MyBase.Channel.Vitrine_Snimi(FirmaID, sMsg, ID, SerBr, Vrsta, Tip, Status, Smjestaj, Napomena)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginVitrine_Snimi(ByVal FirmaID As String, ByRef sMsg As String, ByVal ID As Integer, ByVal SerBr As String, ByVal Vrsta As String, ByVal Tip As String, ByVal Status As String, ByVal Smjestaj As String, ByVal Napomena As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM6.ICloudRM6.BeginVitrine_Snimi
            Return MyBase.Channel.BeginVitrine_Snimi(FirmaID, sMsg, ID, SerBr, Vrsta, Tip, Status, Smjestaj, Napomena, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndVitrine_Snimi(ByRef sMsg As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudRM6.ICloudRM6.EndVitrine_Snimi
            Return MyBase.Channel.EndVitrine_Snimi(sMsg, result)
        End Function
        
        ''' <summary>
        ''' Reads nine values by index, with sMsg at index 1 and ID at index 2. The local copy of
        ''' sMsg means any change made on the Begin side does not reach the caller.
        ''' </summary>
        Private Function OnBeginVitrine_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim sMsg As String = CType(inValues(1),String)
            Dim ID As Integer = CType(inValues(2),Integer)
            Dim SerBr As String = CType(inValues(3),String)
            Dim Vrsta As String = CType(inValues(4),String)
            Dim Tip As String = CType(inValues(5),String)
            Dim Status As String = CType(inValues(6),String)
            Dim Smjestaj As String = CType(inValues(7),String)
            Dim Napomena As String = CType(inValues(8),String)
            Return Me.BeginVitrine_Snimi(FirmaID, sMsg, ID, SerBr, Vrsta, Tip, Status, Smjestaj, Napomena, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The results are sMsg at index 0 and the boxed Integer at index 1, mirroring
        ''' Vitrine_PopulateGrid with an Integer in place of the DataSet.
        ''' </summary>
        Private Function OnEndVitrine_Snimi(ByVal result As System.IAsyncResult) As Object()
            Dim sMsg As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Integer = Me.EndVitrine_Snimi(sMsg, result)
            Return New Object() {sMsg, retVal}
        End Function
        
        Private Sub OnVitrine_SnimiCompleted(ByVal state As Object)
            If (Not (Me.Vitrine_SnimiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM6.ICloudRM6).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM6.ICloudRM6).InvokeAsyncCompletedEventArgs)
                RaiseEvent Vitrine_SnimiCompleted(Me, New LineWin.CloudRM6.Vitrine_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Vitrine_SnimiAsync(ByVal FirmaID As String, ByVal sMsg As String, ByVal ID As Integer, ByVal SerBr As String, ByVal Vrsta As String, ByVal Tip As String, ByVal Status As String, ByVal Smjestaj As String, ByVal Napomena As String)
            Me.Vitrine_SnimiAsync(FirmaID, sMsg, ID, SerBr, Vrsta, Tip, Status, Smjestaj, Napomena, Nothing)
        End Sub
        
        ''' <summary>
        ''' Boxes nine values in the order OnBeginVitrine_Snimi expects. As in
        ''' Vitrine_PopulateGridAsync, sMsg is only an input here.
        ''' </summary>
        Public Overloads Sub Vitrine_SnimiAsync(ByVal FirmaID As String, ByVal sMsg As String, ByVal ID As Integer, ByVal SerBr As String, ByVal Vrsta As String, ByVal Tip As String, ByVal Status As String, ByVal Smjestaj As String, ByVal Napomena As String, ByVal userState As Object)
            If (Me.onBeginVitrine_SnimiDelegate Is Nothing) Then
                Me.onBeginVitrine_SnimiDelegate = AddressOf Me.OnBeginVitrine_Snimi
            End If
            If (Me.onEndVitrine_SnimiDelegate Is Nothing) Then
                Me.onEndVitrine_SnimiDelegate = AddressOf Me.OnEndVitrine_Snimi
            End If
            If (Me.onVitrine_SnimiCompletedDelegate Is Nothing) Then
                Me.onVitrine_SnimiCompletedDelegate = AddressOf Me.OnVitrine_SnimiCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginVitrine_SnimiDelegate, New Object() {FirmaID, sMsg, ID, SerBr, Vrsta, Tip, Status, Smjestaj, Napomena}, Me.onEndVitrine_SnimiDelegate, Me.onVitrine_SnimiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes FirmaID and ID and returns the service's String reply. There are no ByRef outputs,
        ''' so the async results hold just that string.
        ''' </summary>
        Public Function Vitrine_Brisi(ByVal FirmaID As String, ByVal ID As Integer) As String Implements LineWin.CloudRM6.ICloudRM6.Vitrine_Brisi
            Return MyBase.Channel.Vitrine_Brisi(FirmaID, ID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginVitrine_Brisi(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM6.ICloudRM6.BeginVitrine_Brisi
            Return MyBase.Channel.BeginVitrine_Brisi(FirmaID, ID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndVitrine_Brisi(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM6.ICloudRM6.EndVitrine_Brisi
            Return MyBase.Channel.EndVitrine_Brisi(result)
        End Function
        
        Private Function OnBeginVitrine_Brisi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginVitrine_Brisi(FirmaID, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A single-element results array holding the string reply.
        ''' </summary>
        Private Function OnEndVitrine_Brisi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndVitrine_Brisi(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnVitrine_BrisiCompleted(ByVal state As Object)
            If (Not (Me.Vitrine_BrisiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM6.ICloudRM6).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM6.ICloudRM6).InvokeAsyncCompletedEventArgs)
                RaiseEvent Vitrine_BrisiCompleted(Me, New LineWin.CloudRM6.Vitrine_BrisiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Vitrine_BrisiAsync(ByVal FirmaID As String, ByVal ID As Integer)
            Me.Vitrine_BrisiAsync(FirmaID, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup. FirmaID and ID travel at indexes 0 and 1.
        ''' </summary>
        Public Overloads Sub Vitrine_BrisiAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginVitrine_BrisiDelegate Is Nothing) Then
                Me.onBeginVitrine_BrisiDelegate = AddressOf Me.OnBeginVitrine_Brisi
            End If
            If (Me.onEndVitrine_BrisiDelegate Is Nothing) Then
                Me.onEndVitrine_BrisiDelegate = AddressOf Me.OnEndVitrine_Brisi
            End If
            If (Me.onVitrine_BrisiCompletedDelegate Is Nothing) Then
                Me.onVitrine_BrisiCompletedDelegate = AddressOf Me.OnVitrine_BrisiCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginVitrine_BrisiDelegate, New Object() {FirmaID, ID}, Me.onEndVitrine_BrisiDelegate, Me.onVitrine_BrisiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends FirmaID, ZagID and the DSSta DataSet directly, without a request wrapper, and
        ''' returns the service's String.
        ''' </summary>
        Public Function NarudzbeDob_RadniNalog(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DSSta As System.Data.DataSet) As String Implements LineWin.CloudRM6.ICloudRM6.NarudzbeDob_RadniNalog
            Return MyBase.Channel.NarudzbeDob_RadniNalog(FirmaID, ZagID, DSSta)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginNarudzbeDob_RadniNalog(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DSSta As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM6.ICloudRM6.BeginNarudzbeDob_RadniNalog
            Return MyBase.Channel.BeginNarudzbeDob_RadniNalog(FirmaID, ZagID, DSSta, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndNarudzbeDob_RadniNalog(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM6.ICloudRM6.EndNarudzbeDob_RadniNalog
            Return MyBase.Channel.EndNarudzbeDob_RadniNalog(result)
        End Function
        
        ''' <summary>
        ''' Indexes 0, 1 and 2 match the FirmaID, ZagID, DSSta array built in
        ''' NarudzbeDob_RadniNalogAsync, and the DataSet is cast back from Object.
        ''' </summary>
        Private Function OnBeginNarudzbeDob_RadniNalog(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim DSSta As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Return Me.BeginNarudzbeDob_RadniNalog(FirmaID, ZagID, DSSta, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the string reply as the only element of e.Results.
        ''' </summary>
        Private Function OnEndNarudzbeDob_RadniNalog(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndNarudzbeDob_RadniNalog(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnNarudzbeDob_RadniNalogCompleted(ByVal state As Object)
            If (Not (Me.NarudzbeDob_RadniNalogCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM6.ICloudRM6).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM6.ICloudRM6).InvokeAsyncCompletedEventArgs)
                RaiseEvent NarudzbeDob_RadniNalogCompleted(Me, New LineWin.CloudRM6.NarudzbeDob_RadniNalogCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub NarudzbeDob_RadniNalogAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DSSta As System.Data.DataSet)
            Me.NarudzbeDob_RadniNalogAsync(FirmaID, ZagID, DSSta, Nothing)
        End Sub
        
        ''' <summary>
        ''' Like the other Async starters, it fills its delegate fields once, passes userState
        ''' through unchanged, and reports errors through e.Error rather than throwing.
        ''' </summary>
        Public Overloads Sub NarudzbeDob_RadniNalogAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DSSta As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginNarudzbeDob_RadniNalogDelegate Is Nothing) Then
                Me.onBeginNarudzbeDob_RadniNalogDelegate = AddressOf Me.OnBeginNarudzbeDob_RadniNalog
            End If
            If (Me.onEndNarudzbeDob_RadniNalogDelegate Is Nothing) Then
                Me.onEndNarudzbeDob_RadniNalogDelegate = AddressOf Me.OnEndNarudzbeDob_RadniNalog
            End If
            If (Me.onNarudzbeDob_RadniNalogCompletedDelegate Is Nothing) Then
                Me.onNarudzbeDob_RadniNalogCompletedDelegate = AddressOf Me.OnNarudzbeDob_RadniNalogCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginNarudzbeDob_RadniNalogDelegate, New Object() {FirmaID, ZagID, DSSta}, Me.onEndNarudzbeDob_RadniNalogDelegate, Me.onNarudzbeDob_RadniNalogCompletedDelegate, userState)
        End Sub
        
    End Class
    
End Namespace
