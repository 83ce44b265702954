' Carries calls on the ICloudRM4 contract over WCF. A plain-argument overload copies its arguments
' into a request object, calls the matching interface member on Me, which forwards to
' MyBase.Channel, and then splits the response into a return value and ByRef outputs. An ...Async
' method packs its arguments into an Object array for MyBase.InvokeAsync. OnBegin unpacks that
' array by index into a Begin overload, OnEnd packs the End results into a new array, and
' On...Completed wraps that array in typed event args. The only per-instance state is the lazily
' filled delegate fields, and each Async path needs its pack and unpack orders to agree.
Namespace CloudRM4
    
    ''' <summary>
    ''' Client for the ICloudRM4 contract. Each operation has a blocking call and a Begin/End pair
    ''' on the IAsyncResult pattern. The PopulateGrid, ZbirnaFiskalizacija and FaktureSch_Load...
    ''' operations also have an ...Async method that reports through a ...Completed event. Every
    ''' call goes through MyBase.Channel. Once the channel faults, any further call on this instance
    ''' throws, so create a new client then. Use Abort rather than Close on a faulted client,
    ''' because Close throws in that state.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudRM4Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4)
        Implements LineWin.CloudRM4.ICloudRM4
        
        ''' <summary>
        ''' Each operation keeps three delegates: begin, end and completion. They stay Nothing until
        ''' the first ...Async call for that operation and are then reused for every later call on
        ''' this instance.
        ''' </summary>
        Private onBeginZbirnaFiskalizacijaCifreDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' Points at OnEndZbirnaFiskalizacijaCifre. The base class runs it on the calling thread
        ''' when the Begin completes synchronously, and on the completion thread otherwise. The base
        ''' class also catches anything this delegate throws, so the exception shows up as e.Error
        ''' in the Completed event instead of reaching the code that called
        ''' ZbirnaFiskalizacijaCifreAsync. A handler therefore learns about a fault in the End step
        ''' only by reading e.Error.
        ''' </summary>
        Private onEndZbirnaFiskalizacijaCifreDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Points at OnZbirnaFiskalizacijaCifreCompleted. Of the three delegates, only this one is
        ''' posted to the captured context. The begin delegate runs inside InvokeAsync on the
        ''' calling thread, so any slow work in OnBeginZbirnaFiskalizacijaCifre delays the return of
        ''' ZbirnaFiskalizacijaCifreAsync itself, even though the reply is awaited without blocking.
        ''' </summary>
        Private onZbirnaFiskalizacijaCifreCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Kept apart from the Cifre fields, although both operations return
        ''' ZbirnaFiskalizacijaResp, because their begin sides differ. OnBeginZbirnaFiskalizacijaBF
        ''' reads a third array slot for BF, which the Cifre path never builds. Sharing one delegate
        ''' between the two would send Cifre calls down a path that expects three items.
        ''' </summary>
        Private onBeginZbirnaFiskalizacijaBFDelegate As BeginOperationDelegate
        
        Private onEndZbirnaFiskalizacijaBFDelegate As EndOperationDelegate
        
        Private onZbirnaFiskalizacijaBFCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Points at OnBeginPopulateGridFaktZagByte, which reads eight slots.
        ''' PopulateGridPrijenosniceZag, PopulateGridManagerIsporukaByte and PopulateGridSchZagByte
        ''' take the same eight arguments, yet each keeps its own fields and its own OnBegin
        ''' function. A change to the slot order therefore has to be repeated in all four places,
        ''' together with each matching Async method.
        ''' </summary>
        Private onBeginPopulateGridFaktZagByteDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridFaktZagByteDelegate As EndOperationDelegate
        
        Private onPopulateGridFaktZagByteCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateGridPrijenosniceZagDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridPrijenosniceZagDelegate As EndOperationDelegate
        
        Private onPopulateGridPrijenosniceZagCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The FaktNP, FaktSta and SchSta triples wrap operations that have identical two-argument
        ''' inputs and identical sMessage plus DataTable outputs. They differ only in which contract
        ''' member their OnBegin function finally reaches, so copying code from one triple to
        ''' another needs the member names checked at each step.
        ''' </summary>
        Private onBeginPopulateGridFaktNPDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridFaktNPDelegate As EndOperationDelegate
        
        Private onPopulateGridFaktNPCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateGridManagerIsporukaByteDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridManagerIsporukaByteDelegate As EndOperationDelegate
        
        Private onPopulateGridManagerIsporukaByteCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateGridFaktStaDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridFaktStaDelegate As EndOperationDelegate
        
        Private onPopulateGridFaktStaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateGridPrijenosniceStaDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridPrijenosniceStaDelegate As EndOperationDelegate
        
        Private onPopulateGridPrijenosniceStaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The SnimiSta triples wrap contract members that already take plain parameters. Their
        ''' OnBegin functions pass the array items straight to the interface Begin without building
        ''' a request object, and their OnEnd functions return a one-item array that holds the
        ''' returned String.
        ''' </summary>
        Private onBeginSnimiStaDTDelegate As BeginOperationDelegate
        
        Private onEndSnimiStaDTDelegate As EndOperationDelegate
        
        Private onSnimiStaDTCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSnimiStaDT_SaBrisanjemDelegate As BeginOperationDelegate
        
        Private onEndSnimiStaDT_SaBrisanjemDelegate As EndOperationDelegate
        
        Private onSnimiStaDT_SaBrisanjemCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSnimiStaPrekoCopyDelegate As BeginOperationDelegate
        
        Private onEndSnimiStaPrekoCopyDelegate As EndOperationDelegate
        
        Private onSnimiStaPrekoCopyCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateGridSchZagByteDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridSchZagByteDelegate As EndOperationDelegate
        
        Private onPopulateGridSchZagByteCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateGridSchStaDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridSchStaDelegate As EndOperationDelegate
        
        Private onPopulateGridSchStaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The FaktureSch triples also sit over plain-parameter contract members. Each End returns
        ''' a DataSet with no separate message, so the result arrays of these operations hold that
        ''' DataSet alone, and a handler has no text output to inspect.
        ''' </summary>
        Private onBeginFaktureSch_LoadZagDelegate As BeginOperationDelegate
        
        Private onEndFaktureSch_LoadZagDelegate As EndOperationDelegate
        
        Private onFaktureSch_LoadZagCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginFaktureSch_LoadStaDelegate As BeginOperationDelegate
        
        Private onEndFaktureSch_LoadStaDelegate As EndOperationDelegate
        
        Private onFaktureSch_LoadStaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginFaktureSch_CboSifreDelegate As BeginOperationDelegate
        
        Private onEndFaktureSch_CboSifreDelegate As EndOperationDelegate
        
        Private onFaktureSch_CboSifreCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Takes the endpoint from the application configuration. It throws
        ''' InvalidOperationException when the config has no client endpoint for ICloudRM4 or has
        ''' more than one; pass the endpoint name to another constructor in that case.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName must match the name of a client endpoint in the configuration
        ''' whose contract is this one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' remoteAddress replaces the address of the named endpoint, while binding and behaviors
        ''' still come from config. The string must be a valid absolute URI, or building the
        ''' EndpointAddress throws.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' The binding is still read from the named configuration entry, so binding settings
            ' such as message size quotas still apply when only the address is replaced. This
            ' matters for the byte and DataSet replies, which can be large.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Like the overload above, but the address is given as an EndpointAddress, which can also
        ''' carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client without reading configuration, so binding and address must both be
        ''' supplied.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' No configuration is involved here, so endpoint behaviors and credentials come only
            ' from what the caller sets through the base class's Endpoint or ClientCredentials
            ' properties. These have to be set before the first call opens the underlying factory.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Each Completed event is raised on the SynchronizationContext captured when the matching
        ''' ...Async call was made. That is the UI thread when the call comes from a WinForms UI
        ''' thread, and a pool thread otherwise. All calls of one operation share one event, so
        ''' concurrent calls must be told apart through userState.
        ''' </summary>
        Public Event ZbirnaFiskalizacijaCifreCompleted As System.EventHandler(Of ZbirnaFiskalizacijaCifreCompletedEventArgs)
        
        ''' <summary>
        ''' Its handler gets Results in the same four-slot order as
        ''' ZbirnaFiskalizacijaCifreCompleted, because OnEndZbirnaFiskalizacijaBF builds its array
        ''' the same way. Code that reads slots by position can follow one rule for both events.
        ''' </summary>
        Public Event ZbirnaFiskalizacijaBFCompleted As System.EventHandler(Of ZbirnaFiskalizacijaBFCompletedEventArgs)
        
        ''' <summary>
        ''' Handlers get Results as IsZip, then Odgovor, then the bytes. The payload is handed on
        ''' exactly as the service sent it, so any unpacking that depends on IsZip has to happen in
        ''' the handler.
        ''' </summary>
        Public Event PopulateGridFaktZagByteCompleted As System.EventHandler(Of PopulateGridFaktZagByteCompletedEventArgs)
        
        ''' <summary>
        ''' Handlers get Results as sMessage followed by the DataTable. The FaktNP, FaktSta and
        ''' SchSta events use the same two-slot layout.
        ''' </summary>
        Public Event PopulateGridPrijenosniceZagCompleted As System.EventHandler(Of PopulateGridPrijenosniceZagCompletedEventArgs)
        
        Public Event PopulateGridFaktNPCompleted As System.EventHandler(Of PopulateGridFaktNPCompletedEventArgs)
        
        Public Event PopulateGridManagerIsporukaByteCompleted As System.EventHandler(Of PopulateGridManagerIsporukaByteCompletedEventArgs)
        
        Public Event PopulateGridFaktStaCompleted As System.EventHandler(Of PopulateGridFaktStaCompletedEventArgs)
        
        ''' <summary>
        ''' Results here are sMessage followed by a DataSet. This is the only PopulateGrid event
        ''' whose payload is a DataSet rather than a DataTable or bytes, so handlers copied from the
        ''' other PopulateGrid events need the payload type changed.
        ''' </summary>
        Public Event PopulateGridPrijenosniceStaCompleted As System.EventHandler(Of PopulateGridPrijenosniceStaCompletedEventArgs)
        
        ''' <summary>
        ''' Results here hold a single String, the value EndSnimiStaDT returned. The SaBrisanjem and
        ''' PrekoCopy events use the same one-item layout.
        ''' </summary>
        Public Event SnimiStaDTCompleted As System.EventHandler(Of SnimiStaDTCompletedEventArgs)
        
        Public Event SnimiStaDT_SaBrisanjemCompleted As System.EventHandler(Of SnimiStaDT_SaBrisanjemCompletedEventArgs)
        
        Public Event SnimiStaPrekoCopyCompleted As System.EventHandler(Of SnimiStaPrekoCopyCompletedEventArgs)
        
        Public Event PopulateGridSchZagByteCompleted As System.EventHandler(Of PopulateGridSchZagByteCompletedEventArgs)
        
        Public Event PopulateGridSchStaCompleted As System.EventHandler(Of PopulateGridSchStaCompletedEventArgs)
        
        ''' <summary>
        ''' Results here hold a single DataSet, as they do for the two other FaktureSch events. No
        ''' message string comes with it.
        ''' </summary>
        Public Event FaktureSch_LoadZagCompleted As System.EventHandler(Of FaktureSch_LoadZagCompletedEventArgs)
        
        Public Event FaktureSch_LoadStaCompleted As System.EventHandler(Of FaktureSch_LoadStaCompletedEventArgs)
        
        Public Event FaktureSch_CboSifreCompleted As System.EventHandler(Of FaktureSch_CboSifreCompletedEventArgs)
        
        ''' <summary>
        ''' Message-contract form, where ZbirnaFiskReq carries FirmaID and DT. The EditorBrowsable
        ''' attribute hides it from IntelliSense; the unwrapped overload below fills the request
        ''' itself.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ZbirnaFiskalizacijaCifre(ByVal request As LineWin.CloudRM4.ZbirnaFiskReq) As LineWin.CloudRM4.ZbirnaFiskalizacijaResp Implements LineWin.CloudRM4.ICloudRM4.ZbirnaFiskalizacijaCifre
            ' The request goes straight to the channel with no checks. Nothing in FirmaID or DT is
            ' sent as it is, and any rejection comes from serialization or from the service, not
            ' from this class.
            Return MyBase.Channel.ZbirnaFiskalizacijaCifre(request)
        End Function
        
        ''' <summary>
        ''' This returns decTarifaPDV, and the other three response fields come back through the
        ''' ByRef arguments, so the return value is one amount, not a total. Example: a response of
        ''' decTarifaPDV 25.00, decTarifaNulta 0, decTarifaM 5.00 returns 25.00 and leaves 0 and
        ''' 5.00 in the two Decimal ByRef variables.
        ''' </summary>
        Public Function ZbirnaFiskalizacijaCifre(ByVal FirmaID As String, ByVal DT As System.Data.DataTable, ByRef decTarifaNulta As Decimal, ByRef decTarifaM As Decimal, ByRef sOdgovor As String) As Decimal
            ' A new request object for each call means that concurrent calls on one client never
            ' share request state.
            Dim inValue As LineWin.CloudRM4.ZbirnaFiskReq = New LineWin.CloudRM4.ZbirnaFiskReq()
            inValue.FirmaID = FirmaID
            inValue.DT = DT
            ' The call goes through the interface rather than MyBase.Channel, so it runs the
            ' Implements member above, which forwards to the channel.
            Dim retVal As LineWin.CloudRM4.ZbirnaFiskalizacijaResp = CType(Me,LineWin.CloudRM4.ICloudRM4).ZbirnaFiskalizacijaCifre(inValue)
            ' The ByRef variables are written only after the call returns, so an exception from
            ' the call leaves the caller's values as they were.
            decTarifaNulta = retVal.decTarifaNulta
            ' Because these are ByRef parameters, a property passed as the argument is read before
            ' the call and written back after it, by VB's copy-in copy-out rule for ByRef
            ' arguments.
            decTarifaM = retVal.decTarifaM
            sOdgovor = retVal.sOdgovor
            ' Example: when the response holds decTarifaPDV 18.50, the Function returns 18.50. A
            ' caller's decTarifaM that held 3 before the call is overwritten with the response
            ' value, even when that value is 0.
            Return retVal.decTarifaPDV
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginZbirnaFiskalizacijaCifre(ByVal request As LineWin.CloudRM4.ZbirnaFiskReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM4.ICloudRM4.BeginZbirnaFiskalizacijaCifre
            ' The callback may run before this method returns when the channel completes
            ' synchronously. A callback must not rely on the caller having already stored the
            ' returned IAsyncResult, and should read asyncState from the result's AsyncState
            ' instead.
            Return MyBase.Channel.BeginZbirnaFiskalizacijaCifre(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Begin form of the unwrapped overload, ended by the ByRef overload of
        ''' EndZbirnaFiskalizacijaCifre. Each IAsyncResult must go to exactly one End call, and that
        ''' End call rethrows any fault from the operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginZbirnaFiskalizacijaCifre(ByVal FirmaID As String, ByVal DT As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Builds the same request as the blocking overload, so both paths send the same
            ' message for the same arguments.
            Dim inValue As LineWin.CloudRM4.ZbirnaFiskReq = New LineWin.CloudRM4.ZbirnaFiskReq()
            inValue.FirmaID = FirmaID
            inValue.DT = DT
            Return CType(Me,LineWin.CloudRM4.ICloudRM4).BeginZbirnaFiskalizacijaCifre(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndZbirnaFiskalizacijaCifre(ByVal result As System.IAsyncResult) As LineWin.CloudRM4.ZbirnaFiskalizacijaResp Implements LineWin.CloudRM4.ICloudRM4.EndZbirnaFiskalizacijaCifre
            ' The IAsyncResult must be the one returned by a BeginZbirnaFiskalizacijaCifre call on
            ' this client's channel. The channel rejects a result from another operation or
            ' another client with an exception.
            Return MyBase.Channel.EndZbirnaFiskalizacijaCifre(result)
        End Function
        
        ''' <summary>
        ''' Same split as the blocking form: decTarifaPDV is the return value, and the other three
        ''' fields go to the ByRef arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndZbirnaFiskalizacijaCifre(ByVal result As System.IAsyncResult, ByRef decTarifaNulta As Decimal, ByRef decTarifaM As Decimal, ByRef sOdgovor As String) As Decimal
            Dim retVal As LineWin.CloudRM4.ZbirnaFiskalizacijaResp = CType(Me,LineWin.CloudRM4.ICloudRM4).EndZbirnaFiskalizacijaCifre(result)
            decTarifaNulta = retVal.decTarifaNulta
            decTarifaM = retVal.decTarifaM
            sOdgovor = retVal.sOdgovor
            ' Returning decTarifaPDV and writing the rest ByRef gives this End the same shape as
            ' the blocking overload. Code can then move between the two without changing how it
            ' reads the four values.
            Return retVal.decTarifaPDV
        End Function
        
        ''' <summary>
        ''' inValues comes from the array built in ZbirnaFiskalizacijaCifreAsync: index 0 is
        ''' FirmaID, index 1 is DT. Change both sides together.
        ''' </summary>
        Private Function OnBeginZbirnaFiskalizacijaCifre(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' CType from Object passes a String through unchanged and turns Nothing into Nothing.
            ' A missing FirmaID therefore reaches the service as Nothing instead of failing here.
            Dim FirmaID As String = CType(inValues(0),String)
            ' This is a reference cast, so anything at index 1 other than a DataTable or Nothing
            ' throws InvalidCastException. InvokeAsync calls this function inside its own try
            ' block, so that exception arrives as e.Error in the Completed event rather than at
            ' the Async call.
            Dim DT As System.Data.DataTable = CType(inValues(1),System.Data.DataTable)
            ' callback and asyncState come from InvokeAsync and must pass through untouched. When
            ' the channel completes, the base class reads its own context back from the
            ' IAsyncResult's AsyncState and uses it to run the end delegate and post the
            ' completion.
            Return Me.BeginZbirnaFiskalizacijaCifre(FirmaID, DT, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The locals start at their defaults (0 for Decimal, Nothing for String) and the End call
        ''' fills them. If End throws, no array is built, and the base class reports the exception
        ''' through e.Error with no Results.
        ''' </summary>
        Private Function OnEndZbirnaFiskalizacijaCifre(ByVal result As System.IAsyncResult) As Object()
            Dim decTarifaNulta As Decimal = Me.GetDefaultValueForInitialization(Of Decimal)
            Dim decTarifaM As Decimal = Me.GetDefaultValueForInitialization(Of Decimal)
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Decimal = Me.EndZbirnaFiskalizacijaCifre(result, decTarifaNulta, decTarifaM, sOdgovor)
            ' The order is decTarifaNulta, decTarifaM, sOdgovor, then the return value
            ' decTarifaPDV. It is handed unchanged as e.Results to
            ' ZbirnaFiskalizacijaCifreCompletedEventArgs, so anything that reads it by position
            ' depends on this order.
            Return New Object() {decTarifaNulta, decTarifaM, sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' The base class posts this back through onZbirnaFiskalizacijaCifreCompletedDelegate. The
        ''' backing field of the event is checked first, so no event args are built when nobody has
        ''' subscribed, and the result of a call with no handler is simply dropped.
        ''' </summary>
        Private Sub OnZbirnaFiskalizacijaCifreCompleted(ByVal state As Object)
            If (Not (Me.ZbirnaFiskalizacijaCifreCompletedEvent) Is Nothing) Then
                ' When this sub is reached through InvokeAsync, state is the
                ' InvokeAsyncCompletedEventArgs that the base class built for this call, so the
                ' cast matches the object that arrives.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs)
                ' Each completion gets a new args object that carries e.UserState across
                ' unchanged. A handler uses it to match a completion to the userState given to
                ' ZbirnaFiskalizacijaCifreAsync, and it must not read the tariff values when
                ' e.Error is set.
                RaiseEvent ZbirnaFiskalizacijaCifreCompleted(Me, New ZbirnaFiskalizacijaCifreCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking. The outcome arrives only through
        ''' ZbirnaFiskalizacijaCifreCompleted, so subscribe before calling.
        ''' </summary>
        Public Overloads Sub ZbirnaFiskalizacijaCifreAsync(ByVal FirmaID As String, ByVal DT As System.Data.DataTable)
            Me.ZbirnaFiskalizacijaCifreAsync(FirmaID, DT, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns once the Begin has been issued. Failures while unpacking the array or starting
        ''' the call do not throw here; InvokeAsync catches them and reports them later as e.Error.
        ''' The only outcomes visible at the call site are the ones that happen before InvokeAsync
        ''' takes over.
        ''' </summary>
        Public Overloads Sub ZbirnaFiskalizacijaCifreAsync(ByVal FirmaID As String, ByVal DT As System.Data.DataTable, ByVal userState As Object)
            ' The delegates are created once here and kept for the lifetime of the client.
            If (Me.onBeginZbirnaFiskalizacijaCifreDelegate Is Nothing) Then
                ' If two threads reach these checks together, each may assign its own delegate.
                ' Both point at the same method, so whichever assignment remains behaves the same.
                Me.onBeginZbirnaFiskalizacijaCifreDelegate = AddressOf Me.OnBeginZbirnaFiskalizacijaCifre
            End If
            If (Me.onEndZbirnaFiskalizacijaCifreDelegate Is Nothing) Then
                Me.onEndZbirnaFiskalizacijaCifreDelegate = AddressOf Me.OnEndZbirnaFiskalizacijaCifre
            End If
            If (Me.onZbirnaFiskalizacijaCifreCompletedDelegate Is Nothing) Then
                Me.onZbirnaFiskalizacijaCifreCompletedDelegate = AddressOf Me.OnZbirnaFiskalizacijaCifreCompleted
            End If
            ' The array order FirmaID, DT must match the indexes read in
            ' OnBeginZbirnaFiskalizacijaCifre.
            MyBase.InvokeAsync(Me.onBeginZbirnaFiskalizacijaCifreDelegate, New Object() {FirmaID, DT}, Me.onEndZbirnaFiskalizacijaCifreDelegate, Me.onZbirnaFiskalizacijaCifreCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same as ZbirnaFiskalizacijaCifre, with the extra string BF in ZbirnaFiskBFReq. Both
        ''' return ZbirnaFiskalizacijaResp, so the mapping of the return value and ByRef arguments
        ''' is identical.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ZbirnaFiskalizacijaBF(ByVal request As LineWin.CloudRM4.ZbirnaFiskBFReq) As LineWin.CloudRM4.ZbirnaFiskalizacijaResp Implements LineWin.CloudRM4.ICloudRM4.ZbirnaFiskalizacijaBF
            ' ZbirnaFiskBFReq and ZbirnaFiskReq are separate types, so a request built for the
            ' Cifre operation cannot be passed here, even though the two operations share a
            ' response type.
            Return MyBase.Channel.ZbirnaFiskalizacijaBF(request)
        End Function
        
        ''' <summary>
        ''' BF is sent as given and is the only input that differs from ZbirnaFiskalizacijaCifre.
        ''' decTarifaPDV is again the return value.
        ''' </summary>
        Public Function ZbirnaFiskalizacijaBF(ByVal FirmaID As String, ByVal DT As System.Data.DataTable, ByVal BF As String, ByRef decTarifaNulta As Decimal, ByRef decTarifaM As Decimal, ByRef sOdgovor As String) As Decimal
            Dim inValue As LineWin.CloudRM4.ZbirnaFiskBFReq = New LineWin.CloudRM4.ZbirnaFiskBFReq()
            inValue.FirmaID = FirmaID
            inValue.DT = DT
            ' BF is copied as given, Nothing included, and no default is filled in on this side.
            inValue.BF = BF
            ' As in the Cifre overload, the call goes through the interface member, so both
            ' overloads of this operation reach the channel by one path.
            Dim retVal As LineWin.CloudRM4.ZbirnaFiskalizacijaResp = CType(Me,LineWin.CloudRM4.ICloudRM4).ZbirnaFiskalizacijaBF(inValue)
            decTarifaNulta = retVal.decTarifaNulta
            decTarifaM = retVal.decTarifaM
            sOdgovor = retVal.sOdgovor
            Return retVal.decTarifaPDV
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginZbirnaFiskalizacijaBF(ByVal request As LineWin.CloudRM4.ZbirnaFiskBFReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM4.ICloudRM4.BeginZbirnaFiskalizacijaBF
            ' asyncState comes back unchanged as the IAsyncResult's AsyncState, and nothing in
            ' this class reads it on this path. The caller's callback gets it back there when the
            ' channel completes.
            Return MyBase.Channel.BeginZbirnaFiskalizacijaBF(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Begin form with BF between DT and callback. Pair it with the ByRef overload of
        ''' EndZbirnaFiskalizacijaBF.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginZbirnaFiskalizacijaBF(ByVal FirmaID As String, ByVal DT As System.Data.DataTable, ByVal BF As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM4.ZbirnaFiskBFReq = New LineWin.CloudRM4.ZbirnaFiskBFReq()
            inValue.FirmaID = FirmaID
            inValue.DT = DT
            inValue.BF = BF
            ' Either End overload accepts what this returns, because both finish on the channel's
            ' EndZbirnaFiskalizacijaBF. The ByRef overload splits the response, and the
            ' request-typed one returns it whole.
            Return CType(Me,LineWin.CloudRM4.ICloudRM4).BeginZbirnaFiskalizacijaBF(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndZbirnaFiskalizacijaBF(ByVal result As System.IAsyncResult) As LineWin.CloudRM4.ZbirnaFiskalizacijaResp Implements LineWin.CloudRM4.ICloudRM4.EndZbirnaFiskalizacijaBF
            Return MyBase.Channel.EndZbirnaFiskalizacijaBF(result)
        End Function
        
        ''' <summary>
        ''' decTarifaNulta, decTarifaM and sOdgovor are written only when End succeeds; a fault is
        ''' rethrown before any of them is touched.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndZbirnaFiskalizacijaBF(ByVal result As System.IAsyncResult, ByRef decTarifaNulta As Decimal, ByRef decTarifaM As Decimal, ByRef sOdgovor As String) As Decimal
            Dim retVal As LineWin.CloudRM4.ZbirnaFiskalizacijaResp = CType(Me,LineWin.CloudRM4.ICloudRM4).EndZbirnaFiskalizacijaBF(result)
            decTarifaNulta = retVal.decTarifaNulta
            decTarifaM = retVal.decTarifaM
            sOdgovor = retVal.sOdgovor
            Return retVal.decTarifaPDV
        End Function
        
        ''' <summary>
        ''' Indexes are 0 FirmaID, 1 DT, 2 BF, matching the array in ZbirnaFiskalizacijaBFAsync.
        ''' </summary>
        Private Function OnBeginZbirnaFiskalizacijaBF(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim DT As System.Data.DataTable = CType(inValues(1),System.Data.DataTable)
            ' The array read here is built only by ZbirnaFiskalizacijaBFAsync, and it always has
            ' three items. A shorter array would throw IndexOutOfRangeException here, which would
            ' surface as e.Error.
            Dim BF As String = CType(inValues(2),String)
            Return Me.BeginZbirnaFiskalizacijaBF(FirmaID, DT, BF, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The result order is decTarifaNulta, decTarifaM, sOdgovor, decTarifaPDV, the same as for
        ''' ZbirnaFiskalizacijaCifre.
        ''' </summary>
        Private Function OnEndZbirnaFiskalizacijaBF(ByVal result As System.IAsyncResult) As Object()
            Dim decTarifaNulta As Decimal = Me.GetDefaultValueForInitialization(Of Decimal)
            Dim decTarifaM As Decimal = Me.GetDefaultValueForInitialization(Of Decimal)
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Decimal = Me.EndZbirnaFiskalizacijaBF(result, decTarifaNulta, decTarifaM, sOdgovor)
            ' Example: a response with decTarifaPDV 40.00, decTarifaNulta 12.50, decTarifaM 0 and
            ' sOdgovor Nothing gives {12.50D, 0D, Nothing, 40.00D}. The PDV amount therefore sits
            ' in the last slot, index 3, not in the first.
            Return New Object() {decTarifaNulta, decTarifaM, sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' This runs on the context captured by ZbirnaFiskalizacijaBFAsync. It is skipped entirely
        ''' when ZbirnaFiskalizacijaBFCompleted has no subscriber.
        ''' </summary>
        Private Sub OnZbirnaFiskalizacijaBFCompleted(ByVal state As Object)
            If (Not (Me.ZbirnaFiskalizacijaBFCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs)
                ' This event is posted through the captured context. With several BF calls
                ' pending, each completion raises this one event once, in the order the replies
                ' finish rather than the order the calls were made.
                RaiseEvent ZbirnaFiskalizacijaBFCompleted(Me, New ZbirnaFiskalizacijaBFCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub ZbirnaFiskalizacijaBFAsync(ByVal FirmaID As String, ByVal DT As System.Data.DataTable, ByVal BF As String)
            Me.ZbirnaFiskalizacijaBFAsync(FirmaID, DT, BF, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each call allocates a new three-item array, so the arguments are fixed at the moment of
        ''' the call even if the caller later reassigns its own variables.
        ''' </summary>
        Public Overloads Sub ZbirnaFiskalizacijaBFAsync(ByVal FirmaID As String, ByVal DT As System.Data.DataTable, ByVal BF As String, ByVal userState As Object)
            If (Me.onBeginZbirnaFiskalizacijaBFDelegate Is Nothing) Then
                Me.onBeginZbirnaFiskalizacijaBFDelegate = AddressOf Me.OnBeginZbirnaFiskalizacijaBF
            End If
            If (Me.onEndZbirnaFiskalizacijaBFDelegate Is Nothing) Then
                Me.onEndZbirnaFiskalizacijaBFDelegate = AddressOf Me.OnEndZbirnaFiskalizacijaBF
            End If
            If (Me.onZbirnaFiskalizacijaBFCompletedDelegate Is Nothing) Then
                Me.onZbirnaFiskalizacijaBFCompletedDelegate = AddressOf Me.OnZbirnaFiskalizacijaBFCompleted
            End If
            ' The array order FirmaID, DT, BF must match OnBeginZbirnaFiskalizacijaBF.
            MyBase.InvokeAsync(Me.onBeginZbirnaFiskalizacijaBFDelegate, New Object() {FirmaID, DT, BF}, Me.onEndZbirnaFiskalizacijaBFDelegate, Me.onZbirnaFiskalizacijaBFCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns the whole RobnoResponseByte, including IsZip and Odgovor, without unpacking
        ''' anything.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridFaktZagByte(ByVal request As LineWin.CloudRM4.PopulateZagRequeest) As LineWin.CloudRM4.RobnoResponseByte Implements LineWin.CloudRM4.ICloudRM4.PopulateGridFaktZagByte
            ' RobnoResponseByte comes back exactly as the service sent it. Callers of this
            ' overload read Bajtovi, IsZip and Odgovor from it themselves.
            Return MyBase.Channel.PopulateGridFaktZagByte(request)
        End Function
        
        ''' <summary>
        ''' Returns Bajtovi exactly as received. Nothing here looks at IsZip, so the caller has to
        ''' decide from it how to read the bytes. Godina, Mjesec, VD and Vrsta are Short, limited to
        ''' -32768 to 32767; a wider value converted to Short outside that range throws
        ''' OverflowException before any request is built.
        ''' </summary>
        Public Function PopulateGridFaktZagByte(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal Sifra As String, ByRef IsZip As Boolean, ByRef Odgovor As String) As Byte()
            ' Example: Godina 2024 and Mjesec 3 are Shorts well inside the range, and they land in
            ' the request fields of the same names. No field is derived or defaulted, so an
            ' argument of 0 is sent as 0.
            Dim inValue As LineWin.CloudRM4.PopulateZagRequeest = New LineWin.CloudRM4.PopulateZagRequeest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            inValue.Sifra = Sifra
            ' IsZip and Odgovor are written only after a successful call; after an exception they
            ' keep the caller's values.
            Dim retVal As LineWin.CloudRM4.RobnoResponseByte = CType(Me,LineWin.CloudRM4.ICloudRM4).PopulateGridFaktZagByte(inValue)
            IsZip = retVal.IsZip
            Odgovor = retVal.Odgovor
            ' Bajtovi is not checked for Nothing, so whatever the response holds, Nothing
            ' included, goes to the caller, who has to test it before reading Length.
            Return retVal.Bajtovi
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridFaktZagByte(ByVal request As LineWin.CloudRM4.PopulateZagRequeest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM4.ICloudRM4.BeginPopulateGridFaktZagByte
            ' The request object goes to the channel as it is. IsZip and Odgovor stay inside the
            ' RobnoResponseByte that the request-typed End returns, and only the ByRef End
            ' overload below splits them out.
            Return MyBase.Channel.BeginPopulateGridFaktZagByte(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the same eight inputs in the same order as the blocking form, then callback and
        ''' asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridFaktZagByte(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal Sifra As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM4.PopulateZagRequeest = New LineWin.CloudRM4.PopulateZagRequeest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            inValue.Sifra = Sifra
            Return CType(Me,LineWin.CloudRM4.ICloudRM4).BeginPopulateGridFaktZagByte(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridFaktZagByte(ByVal result As System.IAsyncResult) As LineWin.CloudRM4.RobnoResponseByte Implements LineWin.CloudRM4.ICloudRM4.EndPopulateGridFaktZagByte
            Return MyBase.Channel.EndPopulateGridFaktZagByte(result)
        End Function
        
        ''' <summary>
        ''' The End pair for the unwrapped Begin above. IsZip and Odgovor come back ByRef, and the
        ''' bytes come back as the return value.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridFaktZagByte(ByVal result As System.IAsyncResult, ByRef IsZip As Boolean, ByRef Odgovor As String) As Byte()
            Dim retVal As LineWin.CloudRM4.RobnoResponseByte = CType(Me,LineWin.CloudRM4.ICloudRM4).EndPopulateGridFaktZagByte(result)
            IsZip = retVal.IsZip
            Odgovor = retVal.Odgovor
            Return retVal.Bajtovi
        End Function
        
        ''' <summary>
        ''' Index order is 0 FirmaID, 1 Godina, 2 Konto, 3 Mjesec, 4 VD, 5 Vrsta, 6 Juzer, 7 Sifra,
        ''' the same as the array built in PopulateGridFaktZagByteAsync. A shift by one is not
        ''' reliably caught. CType from Object converts at run time, so a numeric string such as
        ''' Konto can become a Short and a Short can become a String. A wrong order can therefore
        ''' send wrong values instead of throwing.
        ''' </summary>
        Private Function OnBeginPopulateGridFaktZagByte(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' A boxed Short converts back directly. A boxed Integer would also convert: 2024 fits,
            ' while 40000 overflows and throws, reported as e.Error. The Async overloads take
            ' Short parameters, so their arrays hold Shorts in these slots.
            Dim Godina As Short = CType(inValues(1),Short)
            Dim Konto As String = CType(inValues(2),String)
            Dim Mjesec As Short = CType(inValues(3),Short)
            Dim VD As Short = CType(inValues(4),Short)
            Dim Vrsta As Short = CType(inValues(5),Short)
            Dim Juzer As String = CType(inValues(6),String)
            Dim Sifra As String = CType(inValues(7),String)
            Return Me.BeginPopulateGridFaktZagByte(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, Sifra, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The result order is IsZip, Odgovor, then the byte array. IsZip starts False and Odgovor
        ''' Nothing until End fills them.
        ''' </summary>
        Private Function OnEndPopulateGridFaktZagByte(ByVal result As System.IAsyncResult) As Object()
            Dim IsZip As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)
            Dim Odgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal() As Byte = Me.EndPopulateGridFaktZagByte(result, IsZip, Odgovor)
            ' Example: a reply with IsZip True, Odgovor Nothing and 2048 bytes gives {True,
            ' Nothing, bytes}, so a handler reads the payload from index 2, not index 0.
            Return New Object() {IsZip, Odgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Skipped when PopulateGridFaktZagByteCompleted has no subscriber. The Results array from
        ''' OnEndPopulateGridFaktZagByte is passed on untouched.
        ''' </summary>
        Private Sub OnPopulateGridFaktZagByteCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridFaktZagByteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs)
                ' The sub never looks inside e.Results. Whether the call succeeded is left for the
                ' handler to find out from e.Error before it reads any slot.
                RaiseEvent PopulateGridFaktZagByteCompleted(Me, New PopulateGridFaktZagByteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload with no userState. Two such calls running at once cannot be told apart in the
        ''' Completed handler.
        ''' </summary>
        Public Overloads Sub PopulateGridFaktZagByteAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal Sifra As String)
            Me.PopulateGridFaktZagByteAsync(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, Sifra, Nothing)
        End Sub
        
        ''' <summary>
        ''' The Shorts are boxed into the Object array here and converted back in
        ''' OnBeginPopulateGridFaktZagByte. Changing a parameter type here without changing that
        ''' function moves the mismatch from compile time to run time, where it appears only as
        ''' e.Error.
        ''' </summary>
        Public Overloads Sub PopulateGridFaktZagByteAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal Sifra As String, ByVal userState As Object)
            If (Me.onBeginPopulateGridFaktZagByteDelegate Is Nothing) Then
                Me.onBeginPopulateGridFaktZagByteDelegate = AddressOf Me.OnBeginPopulateGridFaktZagByte
            End If
            If (Me.onEndPopulateGridFaktZagByteDelegate Is Nothing) Then
                Me.onEndPopulateGridFaktZagByteDelegate = AddressOf Me.OnEndPopulateGridFaktZagByte
            End If
            If (Me.onPopulateGridFaktZagByteCompletedDelegate Is Nothing) Then
                Me.onPopulateGridFaktZagByteCompletedDelegate = AddressOf Me.OnPopulateGridFaktZagByteCompleted
            End If
            ' The array order must stay FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, Sifra,
            ' matching OnBeginPopulateGridFaktZagByte.
            MyBase.InvokeAsync(Me.onBeginPopulateGridFaktZagByteDelegate, New Object() {FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, Sifra}, Me.onEndPopulateGridFaktZagByteDelegate, Me.onPopulateGridFaktZagByteCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes the same PopulateZagRequeest as PopulateGridFaktZagByte, but the response is
        ''' RobnoResponse. It holds a DataTable in retDS and text in sMessage, with no IsZip flag.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridPrijenosniceZag(ByVal request As LineWin.CloudRM4.PopulateZagRequeest) As LineWin.CloudRM4.RobnoResponse Implements LineWin.CloudRM4.ICloudRM4.PopulateGridPrijenosniceZag
            ' The request type is the same as for PopulateGridFaktZagByte, so one
            ' PopulateZagRequeest object can be sent to either operation; only the response shape
            ' differs.
            Return MyBase.Channel.PopulateGridPrijenosniceZag(request)
        End Function
        
        ''' <summary>
        ''' Returns retDS, which is typed as a DataTable; sMessage comes back ByRef.
        ''' </summary>
        Public Function PopulateGridPrijenosniceZag(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal Sifra As String, ByRef sMessage As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRM4.PopulateZagRequeest = New LineWin.CloudRM4.PopulateZagRequeest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            inValue.Sifra = Sifra
            ' This response has no IsZip flag, so unlike the Byte operations there is nothing for
            ' the caller to decode before using the table.
            Dim retVal As LineWin.CloudRM4.RobnoResponse = CType(Me,LineWin.CloudRM4.ICloudRM4).PopulateGridPrijenosniceZag(inValue)
            sMessage = retVal.sMessage
            ' retDS is returned as it is. A reply without a table reaches the caller as Nothing,
            ' which leaves sMessage as the only output with content.
            Return retVal.retDS
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridPrijenosniceZag(ByVal request As LineWin.CloudRM4.PopulateZagRequeest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM4.ICloudRM4.BeginPopulateGridPrijenosniceZag
            Return MyBase.Channel.BeginPopulateGridPrijenosniceZag(request, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridPrijenosniceZag(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal Sifra As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM4.PopulateZagRequeest = New LineWin.CloudRM4.PopulateZagRequeest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            inValue.Sifra = Sifra
            ' Builds the request the same way as the blocking overload above. Pair it with the
            ' ByRef End overload below, which returns retDS and writes sMessage.
            Return CType(Me,LineWin.CloudRM4.ICloudRM4).BeginPopulateGridPrijenosniceZag(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridPrijenosniceZag(ByVal result As System.IAsyncResult) As LineWin.CloudRM4.RobnoResponse Implements LineWin.CloudRM4.ICloudRM4.EndPopulateGridPrijenosniceZag
            Return MyBase.Channel.EndPopulateGridPrijenosniceZag(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridPrijenosniceZag(ByVal result As System.IAsyncResult, ByRef sMessage As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRM4.RobnoResponse = CType(Me,LineWin.CloudRM4.ICloudRM4).EndPopulateGridPrijenosniceZag(result)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Same eight indexes as OnBeginPopulateGridFaktZagByte, filled from the array in
        ''' PopulateGridPrijenosniceZagAsync.
        ''' </summary>
        Private Function OnBeginPopulateGridPrijenosniceZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Godina As Short = CType(inValues(1),Short)
            Dim Konto As String = CType(inValues(2),String)
            Dim Mjesec As Short = CType(inValues(3),Short)
            Dim VD As Short = CType(inValues(4),Short)
            Dim Vrsta As Short = CType(inValues(5),Short)
            Dim Juzer As String = CType(inValues(6),String)
            Dim Sifra As String = CType(inValues(7),String)
            ' The eight values are handed on in the order the Begin overload declares them.
            ' Because Konto and Juzer sit among the Shorts, a shift in the array cannot be caught
            ' by reading the call alone.
            Return Me.BeginPopulateGridPrijenosniceZag(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, Sifra, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The result order is sMessage, then the DataTable.
        ''' </summary>
        Private Function OnEndPopulateGridPrijenosniceZag(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndPopulateGridPrijenosniceZag(result, sMessage)
            ' Example: sMessage Nothing and a table of 15 rows give {Nothing, table}. The table
            ' sits at index 1 here, while in the Byte operations the payload sits at index 2.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnPopulateGridPrijenosniceZagCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridPrijenosniceZagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridPrijenosniceZagCompleted(Me, New PopulateGridPrijenosniceZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub PopulateGridPrijenosniceZagAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal Sifra As String)
            Me.PopulateGridPrijenosniceZagAsync(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, Sifra, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each call builds a new eight-item array. userState is kept outside that array and
        ''' reaches the handler only through e.UserState.
        ''' </summary>
        Public Overloads Sub PopulateGridPrijenosniceZagAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal Sifra As String, ByVal userState As Object)
            If (Me.onBeginPopulateGridPrijenosniceZagDelegate Is Nothing) Then
                Me.onBeginPopulateGridPrijenosniceZagDelegate = AddressOf Me.OnBeginPopulateGridPrijenosniceZag
            End If
            If (Me.onEndPopulateGridPrijenosniceZagDelegate Is Nothing) Then
                Me.onEndPopulateGridPrijenosniceZagDelegate = AddressOf Me.OnEndPopulateGridPrijenosniceZag
            End If
            If (Me.onPopulateGridPrijenosniceZagCompletedDelegate Is Nothing) Then
                Me.onPopulateGridPrijenosniceZagCompletedDelegate = AddressOf Me.OnPopulateGridPrijenosniceZagCompleted
            End If
            ' The array order must match OnBeginPopulateGridPrijenosniceZag index for index.
            MyBase.InvokeAsync(Me.onBeginPopulateGridPrijenosniceZagDelegate, New Object() {FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, Sifra}, Me.onEndPopulateGridPrijenosniceZagDelegate, Me.onPopulateGridPrijenosniceZagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes PopulateStavkeRequest, which holds only FirmaID and ZagID. The response has the
        ''' same RobnoResponse shape as PopulateGridPrijenosniceZag.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridFaktNP(ByVal request As LineWin.CloudRM4.PopulateStavkeRequest) As LineWin.CloudRM4.RobnoResponse Implements LineWin.CloudRM4.ICloudRM4.PopulateGridFaktNP
            ' PopulateStavkeRequest is shared with PopulateGridFaktSta and PopulateGridSchSta, so
            ' one request object can be sent to any of the three.
            Return MyBase.Channel.PopulateGridFaktNP(request)
        End Function
        
        ''' <summary>
        ''' ZagID is an Integer here, unlike the Short fields of PopulateZagRequeest. Returns retDS,
        ''' and sMessage comes back ByRef.
        ''' </summary>
        Public Function PopulateGridFaktNP(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRM4.PopulateStavkeRequest = New LineWin.CloudRM4.PopulateStavkeRequest()
            inValue.FirmaID = FirmaID
            ' ZagID is copied unchanged. A value of 0 or a negative number is sent as given, with
            ' no range check on the client side.
            inValue.ZagID = ZagID
            Dim retVal As LineWin.CloudRM4.RobnoResponse = CType(Me,LineWin.CloudRM4.ICloudRM4).PopulateGridFaktNP(inValue)
            sMessage = retVal.sMessage
            ' Same output split as PopulateGridPrijenosniceZag: sMessage is written ByRef and
            ' retDS is the result, with Nothing passed through.
            Return retVal.retDS
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridFaktNP(ByVal request As LineWin.CloudRM4.PopulateStavkeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM4.ICloudRM4.BeginPopulateGridFaktNP
            Return MyBase.Channel.BeginPopulateGridFaktNP(request, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridFaktNP(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM4.PopulateStavkeRequest = New LineWin.CloudRM4.PopulateStavkeRequest()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            ' Builds the request the same way as the blocking overload, so the two paths send the
            ' same message.
            Return CType(Me,LineWin.CloudRM4.ICloudRM4).BeginPopulateGridFaktNP(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridFaktNP(ByVal result As System.IAsyncResult) As LineWin.CloudRM4.RobnoResponse Implements LineWin.CloudRM4.ICloudRM4.EndPopulateGridFaktNP
            Return MyBase.Channel.EndPopulateGridFaktNP(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridFaktNP(ByVal result As System.IAsyncResult, ByRef sMessage As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRM4.RobnoResponse = CType(Me,LineWin.CloudRM4.ICloudRM4).EndPopulateGridFaktNP(result)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Index 0 is FirmaID and index 1 is ZagID, unboxed as Integer.
        ''' </summary>
        Private Function OnBeginPopulateGridFaktNP(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' PopulateGridFaktNPAsync takes ZagID As Integer, so this slot holds a boxed Integer
            ' and the conversion simply unboxes it. A boxed Long here would convert if it fits in
            ' 32 bits and throw otherwise.
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginPopulateGridFaktNP(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The result order is sMessage, then the DataTable.
        ''' </summary>
        Private Function OnEndPopulateGridFaktNP(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndPopulateGridFaktNP(result, sMessage)
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnPopulateGridFaktNPCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridFaktNPCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridFaktNPCompleted(Me, New PopulateGridFaktNPCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub PopulateGridFaktNPAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            Me.PopulateGridFaktNPAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each call creates the array {FirmaID, ZagID} afresh. The three delegates are the only
        ''' things carried over from earlier calls.
        ''' </summary>
        Public Overloads Sub PopulateGridFaktNPAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            If (Me.onBeginPopulateGridFaktNPDelegate Is Nothing) Then
                Me.onBeginPopulateGridFaktNPDelegate = AddressOf Me.OnBeginPopulateGridFaktNP
            End If
            If (Me.onEndPopulateGridFaktNPDelegate Is Nothing) Then
                Me.onEndPopulateGridFaktNPDelegate = AddressOf Me.OnEndPopulateGridFaktNP
            End If
            If (Me.onPopulateGridFaktNPCompletedDelegate Is Nothing) Then
                Me.onPopulateGridFaktNPCompletedDelegate = AddressOf Me.OnPopulateGridFaktNPCompleted
            End If
            ' The array order FirmaID, ZagID must match OnBeginPopulateGridFaktNP.
            MyBase.InvokeAsync(Me.onBeginPopulateGridFaktNPDelegate, New Object() {FirmaID, ZagID}, Me.onEndPopulateGridFaktNPDelegate, Me.onPopulateGridFaktNPCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same request and response types as PopulateGridFaktZagByte; only the service operation
        ''' called differs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridManagerIsporukaByte(ByVal request As LineWin.CloudRM4.PopulateZagRequeest) As LineWin.CloudRM4.RobnoResponseByte Implements LineWin.CloudRM4.ICloudRM4.PopulateGridManagerIsporukaByte
            ' The reply type is RobnoResponseByte, as for PopulateGridFaktZagByte, so IsZip
            ' decides here too how Bajtovi must be read.
            Return MyBase.Channel.PopulateGridManagerIsporukaByte(request)
        End Function
        
        ''' <summary>
        ''' Bajtovi is returned untouched, and IsZip is only copied out for the caller to act on.
        ''' The Short range limits of PopulateGridFaktZagByte apply to Godina, Mjesec, VD and Vrsta.
        ''' </summary>
        Public Function PopulateGridManagerIsporukaByte(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal Sifra As String, ByRef IsZip As Boolean, ByRef Odgovor As String) As Byte()
            Dim inValue As LineWin.CloudRM4.PopulateZagRequeest = New LineWin.CloudRM4.PopulateZagRequeest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            inValue.Sifra = Sifra
            ' The call path matches the FaktZag overload and differs only in the interface member
            ' called. Editing one of these request-building blocks has no effect on the others.
            Dim retVal As LineWin.CloudRM4.RobnoResponseByte = CType(Me,LineWin.CloudRM4.ICloudRM4).PopulateGridManagerIsporukaByte(inValue)
            IsZip = retVal.IsZip
            Odgovor = retVal.Odgovor
            Return retVal.Bajtovi
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridManagerIsporukaByte(ByVal request As LineWin.CloudRM4.PopulateZagRequeest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM4.ICloudRM4.BeginPopulateGridManagerIsporukaByte
            Return MyBase.Channel.BeginPopulateGridManagerIsporukaByte(request, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridManagerIsporukaByte(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal Sifra As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM4.PopulateZagRequeest = New LineWin.CloudRM4.PopulateZagRequeest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            inValue.Sifra = Sifra
            ' Request building mirrors the blocking overload above, line for line.
            Return CType(Me,LineWin.CloudRM4.ICloudRM4).BeginPopulateGridManagerIsporukaByte(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridManagerIsporukaByte(ByVal result As System.IAsyncResult) As LineWin.CloudRM4.RobnoResponseByte Implements LineWin.CloudRM4.ICloudRM4.EndPopulateGridManagerIsporukaByte
            Return MyBase.Channel.EndPopulateGridManagerIsporukaByte(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridManagerIsporukaByte(ByVal result As System.IAsyncResult, ByRef IsZip As Boolean, ByRef Odgovor As String) As Byte()
            Dim retVal As LineWin.CloudRM4.RobnoResponseByte = CType(Me,LineWin.CloudRM4.ICloudRM4).EndPopulateGridManagerIsporukaByte(result)
            IsZip = retVal.IsZip
            Odgovor = retVal.Odgovor
            Return retVal.Bajtovi
        End Function
        
        ''' <summary>
        ''' Same eight indexes as OnBeginPopulateGridFaktZagByte, read from the array in
        ''' PopulateGridManagerIsporukaByteAsync.
        ''' </summary>
        Private Function OnBeginPopulateGridManagerIsporukaByte(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Godina As Short = CType(inValues(1),Short)
            Dim Konto As String = CType(inValues(2),String)
            Dim Mjesec As Short = CType(inValues(3),Short)
            Dim VD As Short = CType(inValues(4),Short)
            Dim Vrsta As Short = CType(inValues(5),Short)
            Dim Juzer As String = CType(inValues(6),String)
            Dim Sifra As String = CType(inValues(7),String)
            ' Same eight conversions as OnBeginPopulateGridFaktZagByte. If the order changes in
            ' PopulateGridManagerIsporukaByteAsync, it must change here as well, or a numeric
            ' Konto could be read as Godina without any error.
            Return Me.BeginPopulateGridManagerIsporukaByte(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, Sifra, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The result order is IsZip, Odgovor, then the byte array.
        ''' </summary>
        Private Function OnEndPopulateGridManagerIsporukaByte(ByVal result As System.IAsyncResult) As Object()
            Dim IsZip As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)
            Dim Odgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal() As Byte = Me.EndPopulateGridManagerIsporukaByte(result, IsZip, Odgovor)
            ' Example: IsZip False, Odgovor Nothing and an empty byte array give {False, Nothing,
            ' bytes}. A handler reading index 2 then finds a zero-length array, not Nothing.
            Return New Object() {IsZip, Odgovor, retVal}
        End Function
        
        Private Sub OnPopulateGridManagerIsporukaByteCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridManagerIsporukaByteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridManagerIsporukaByteCompleted(Me, New PopulateGridManagerIsporukaByteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub PopulateGridManagerIsporukaByteAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal Sifra As String)
            Me.PopulateGridManagerIsporukaByteAsync(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, Sifra, Nothing)
        End Sub
        
        ''' <summary>
        ''' Boxes four Shorts, as the FaktZag Async method does. The handler of
        ''' PopulateGridManagerIsporukaByteCompleted receives IsZip, Odgovor and the bytes.
        ''' </summary>
        Public Overloads Sub PopulateGridManagerIsporukaByteAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal Sifra As String, ByVal userState As Object)
            If (Me.onBeginPopulateGridManagerIsporukaByteDelegate Is Nothing) Then
                Me.onBeginPopulateGridManagerIsporukaByteDelegate = AddressOf Me.OnBeginPopulateGridManagerIsporukaByte
            End If
            If (Me.onEndPopulateGridManagerIsporukaByteDelegate Is Nothing) Then
                Me.onEndPopulateGridManagerIsporukaByteDelegate = AddressOf Me.OnEndPopulateGridManagerIsporukaByte
            End If
            If (Me.onPopulateGridManagerIsporukaByteCompletedDelegate Is Nothing) Then
                Me.onPopulateGridManagerIsporukaByteCompletedDelegate = AddressOf Me.OnPopulateGridManagerIsporukaByteCompleted
            End If
            ' The array order must match OnBeginPopulateGridManagerIsporukaByte.
            MyBase.InvokeAsync(Me.onBeginPopulateGridManagerIsporukaByteDelegate, New Object() {FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, Sifra}, Me.onEndPopulateGridManagerIsporukaByteDelegate, Me.onPopulateGridManagerIsporukaByteCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same PopulateStavkeRequest and RobnoResponse as PopulateGridFaktNP, sent to a different
        ''' operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridFaktSta(ByVal request As LineWin.CloudRM4.PopulateStavkeRequest) As LineWin.CloudRM4.RobnoResponse Implements LineWin.CloudRM4.ICloudRM4.PopulateGridFaktSta
            ' Shares its request and response types with PopulateGridFaktNP and
            ' PopulateGridSchSta. Calling the wrong one of these members still compiles and sends
            ' the same fields to another operation.
            Return MyBase.Channel.PopulateGridFaktSta(request)
        End Function
        
        ''' <summary>
        ''' Returns retDS as a DataTable, with sMessage ByRef.
        ''' </summary>
        Public Function PopulateGridFaktSta(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRM4.PopulateStavkeRequest = New LineWin.CloudRM4.PopulateStavkeRequest()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            ' The blocking call waits for the reply or for the binding's send timeout. It sets
            ' sMessage before returning the table.
            Dim retVal As LineWin.CloudRM4.RobnoResponse = CType(Me,LineWin.CloudRM4.ICloudRM4).PopulateGridFaktSta(inValue)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridFaktSta(ByVal request As LineWin.CloudRM4.PopulateStavkeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM4.ICloudRM4.BeginPopulateGridFaktSta
            Return MyBase.Channel.BeginPopulateGridFaktSta(request, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridFaktSta(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM4.PopulateStavkeRequest = New LineWin.CloudRM4.PopulateStavkeRequest()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            Return CType(Me,LineWin.CloudRM4.ICloudRM4).BeginPopulateGridFaktSta(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridFaktSta(ByVal result As System.IAsyncResult) As LineWin.CloudRM4.RobnoResponse Implements LineWin.CloudRM4.ICloudRM4.EndPopulateGridFaktSta
            Return MyBase.Channel.EndPopulateGridFaktSta(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridFaktSta(ByVal result As System.IAsyncResult, ByRef sMessage As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRM4.RobnoResponse = CType(Me,LineWin.CloudRM4.ICloudRM4).EndPopulateGridFaktSta(result)
            sMessage = retVal.sMessage
            ' Returns retDS and sets sMessage. The IAsyncResult may come from either Begin
            ' overload of this operation, because both end on the same channel member.
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Index 0 is FirmaID and index 1 is ZagID.
        ''' </summary>
        Private Function OnBeginPopulateGridFaktSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' Index 1 holds the boxed Integer from PopulateGridFaktStaAsync. An array without a
            ' second slot would throw here and arrive as e.Error.
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginPopulateGridFaktSta(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The result order is sMessage, then the DataTable.
        ''' </summary>
        Private Function OnEndPopulateGridFaktSta(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndPopulateGridFaktSta(result, sMessage)
            ' Example: a message text and a table with 0 rows give {text, table}. An empty table
            ' is still a table at index 1, so handlers check its row count rather than testing for
            ' Nothing.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnPopulateGridFaktStaCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridFaktStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridFaktStaCompleted(Me, New PopulateGridFaktStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub PopulateGridFaktStaAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            Me.PopulateGridFaktStaAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The array {FirmaID, ZagID} must keep FirmaID at 0 and ZagID at 1 to match
        ''' OnBeginPopulateGridFaktSta.
        ''' </summary>
        Public Overloads Sub PopulateGridFaktStaAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            If (Me.onBeginPopulateGridFaktStaDelegate Is Nothing) Then
                Me.onBeginPopulateGridFaktStaDelegate = AddressOf Me.OnBeginPopulateGridFaktSta
            End If
            If (Me.onEndPopulateGridFaktStaDelegate Is Nothing) Then
                Me.onEndPopulateGridFaktStaDelegate = AddressOf Me.OnEndPopulateGridFaktSta
            End If
            If (Me.onPopulateGridFaktStaCompletedDelegate Is Nothing) Then
                Me.onPopulateGridFaktStaCompletedDelegate = AddressOf Me.OnPopulateGridFaktStaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPopulateGridFaktStaDelegate, New Object() {FirmaID, ZagID}, Me.onEndPopulateGridFaktStaDelegate, Me.onPopulateGridFaktStaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Uses RobnoStavkeRequest3, which adds OtacZagID to FirmaID and ZagID. The response is
        ''' RobnoResponseDS, which returns a whole DataSet in returnDS instead of a DataTable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridPrijenosniceSta(ByVal request As LineWin.CloudRM4.RobnoStavkeRequest3) As LineWin.CloudRM4.RobnoResponseDS Implements LineWin.CloudRM4.ICloudRM4.PopulateGridPrijenosniceSta
            ' The reply type is RobnoResponseDS, the only response here with a returnDS field. The
            ' other PopulateGrid readers take retDS or Bajtovi instead.
            Return MyBase.Channel.PopulateGridPrijenosniceSta(request)
        End Function
        
        ''' <summary>
        ''' Unlike the other ...Sta loaders, this one returns a DataSet, so callers pick tables out
        ''' of it; the response field is returnDS, not retDS. ZagID and OtacZagID are both Integer,
        ''' so swapping them still compiles.
        ''' </summary>
        Public Function PopulateGridPrijenosniceSta(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OtacZagID As Integer, ByRef sMessage As String) As System.Data.DataSet
            Dim inValue As LineWin.CloudRM4.RobnoStavkeRequest3 = New LineWin.CloudRM4.RobnoStavkeRequest3()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            ' OtacZagID is copied as given. An Integer cannot hold Nothing, so a caller that
            ' passes Nothing sends 0.
            inValue.OtacZagID = OtacZagID
            Dim retVal As LineWin.CloudRM4.RobnoResponseDS = CType(Me,LineWin.CloudRM4.ICloudRM4).PopulateGridPrijenosniceSta(inValue)
            sMessage = retVal.sMessage
            ' returnDS passes through untouched, and the caller picks tables from the DataSet by
            ' name or index.
            Return retVal.returnDS
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridPrijenosniceSta(ByVal request As LineWin.CloudRM4.RobnoStavkeRequest3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM4.ICloudRM4.BeginPopulateGridPrijenosniceSta
            Return MyBase.Channel.BeginPopulateGridPrijenosniceSta(request, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridPrijenosniceSta(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OtacZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM4.RobnoStavkeRequest3 = New LineWin.CloudRM4.RobnoStavkeRequest3()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            inValue.OtacZagID = OtacZagID
            ' Sets the same three request fields as the blocking overload, in the same order.
            Return CType(Me,LineWin.CloudRM4.ICloudRM4).BeginPopulateGridPrijenosniceSta(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridPrijenosniceSta(ByVal result As System.IAsyncResult) As LineWin.CloudRM4.RobnoResponseDS Implements LineWin.CloudRM4.ICloudRM4.EndPopulateGridPrijenosniceSta
            Return MyBase.Channel.EndPopulateGridPrijenosniceSta(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridPrijenosniceSta(ByVal result As System.IAsyncResult, ByRef sMessage As String) As System.Data.DataSet
            Dim retVal As LineWin.CloudRM4.RobnoResponseDS = CType(Me,LineWin.CloudRM4.ICloudRM4).EndPopulateGridPrijenosniceSta(result)
            sMessage = retVal.sMessage
            Return retVal.returnDS
        End Function
        
        ''' <summary>
        ''' Indexes are 0 FirmaID, 1 ZagID, 2 OtacZagID, matching PopulateGridPrijenosniceStaAsync.
        ''' </summary>
        Private Function OnBeginPopulateGridPrijenosniceSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            ' Index 2 holds OtacZagID. Slots 1 and 2 are both Integers, so swapping them in the
            ' Async array would convert cleanly here and send the values reversed.
            Dim OtacZagID As Integer = CType(inValues(2),Integer)
            Return Me.BeginPopulateGridPrijenosniceSta(FirmaID, ZagID, OtacZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The result order is sMessage, then the DataSet.
        ''' </summary>
        Private Function OnEndPopulateGridPrijenosniceSta(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndPopulateGridPrijenosniceSta(result, sMessage)
            ' Example: sMessage Nothing and a DataSet with two tables give {Nothing, dataSet}.
            ' Handlers reach both tables through index 1.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnPopulateGridPrijenosniceStaCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridPrijenosniceStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridPrijenosniceStaCompleted(Me, New PopulateGridPrijenosniceStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub PopulateGridPrijenosniceStaAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OtacZagID As Integer)
            Me.PopulateGridPrijenosniceStaAsync(FirmaID, ZagID, OtacZagID, Nothing)
        End Sub
        
        Public Overloads Sub PopulateGridPrijenosniceStaAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OtacZagID As Integer, ByVal userState As Object)
            If (Me.onBeginPopulateGridPrijenosniceStaDelegate Is Nothing) Then
                Me.onBeginPopulateGridPrijenosniceStaDelegate = AddressOf Me.OnBeginPopulateGridPrijenosniceSta
            End If
            If (Me.onEndPopulateGridPrijenosniceStaDelegate Is Nothing) Then
                Me.onEndPopulateGridPrijenosniceStaDelegate = AddressOf Me.OnEndPopulateGridPrijenosniceSta
            End If
            If (Me.onPopulateGridPrijenosniceStaCompletedDelegate Is Nothing) Then
                Me.onPopulateGridPrijenosniceStaCompletedDelegate = AddressOf Me.OnPopulateGridPrijenosniceStaCompleted
            End If
            ' The array order FirmaID, ZagID, OtacZagID must match
            ' OnBeginPopulateGridPrijenosniceSta.
            MyBase.InvokeAsync(Me.onBeginPopulateGridPrijenosniceStaDelegate, New Object() {FirmaID, ZagID, OtacZagID}, Me.onEndPopulateGridPrijenosniceStaDelegate, Me.onPopulateGridPrijenosniceStaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' No request wrapper: FirmaID and DT go as separate parameters, and the returned String is
        ''' the only result. DT is serialized as a DataTable, and DataTable serialization throws
        ''' when TableName is not set.
        ''' </summary>
        Public Function SnimiStaDT(ByVal FirmaID As String, ByVal DT As System.Data.DataTable) As String Implements LineWin.CloudRM4.ICloudRM4.SnimiStaDT
            ' The returned String is the only feedback, since there is no separate status field,
            ' so callers interpret the returned text themselves.
            Return MyBase.Channel.SnimiStaDT(FirmaID, DT)
        End Function
        
        ''' <summary>
        ''' Begin form with the same plain parameters. EndSnimiStaDT hands back the String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimiStaDT(ByVal FirmaID As String, ByVal DT As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM4.ICloudRM4.BeginSnimiStaDT
            ' The plain parameters go directly to the channel's Begin. No request object is built,
            ' unlike the PopulateGrid and ZbirnaFiskalizacija Begins.
            Return MyBase.Channel.BeginSnimiStaDT(FirmaID, DT, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimiStaDT(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM4.ICloudRM4.EndSnimiStaDT
            Return MyBase.Channel.EndSnimiStaDT(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is FirmaID and index 1 is DT.
        ''' </summary>
        Private Function OnBeginSnimiStaDT(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' This is a reference cast from index 1. Nothing passes as Nothing, and any other type
            ' throws InvalidCastException, reported as e.Error.
            Dim DT As System.Data.DataTable = CType(inValues(1),System.Data.DataTable)
            Return Me.BeginSnimiStaDT(FirmaID, DT, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A single-element array holding the returned String.
        ''' </summary>
        Private Function OnEndSnimiStaDT(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndSnimiStaDT(result)
            ' Example: whatever text the service returns becomes the only slot. A Nothing return
            ' is still wrapped, which gives a one-item array holding Nothing.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnSnimiStaDTCompleted(ByVal state As Object)
            If (Not (Me.SnimiStaDTCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs)
                RaiseEvent SnimiStaDTCompleted(Me, New SnimiStaDTCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState. Completions of concurrent SnimiStaDT calls made this way
        ''' then arrive with e.UserState Nothing, and only their results can tell them apart.
        ''' </summary>
        Public Overloads Sub SnimiStaDTAsync(ByVal FirmaID As String, ByVal DT As System.Data.DataTable)
            Me.SnimiStaDTAsync(FirmaID, DT, Nothing)
        End Sub
        
        ''' <summary>
        ''' The array order FirmaID, DT must match OnBeginSnimiStaDT.
        ''' </summary>
        Public Overloads Sub SnimiStaDTAsync(ByVal FirmaID As String, ByVal DT As System.Data.DataTable, ByVal userState As Object)
            If (Me.onBeginSnimiStaDTDelegate Is Nothing) Then
                Me.onBeginSnimiStaDTDelegate = AddressOf Me.OnBeginSnimiStaDT
            End If
            If (Me.onEndSnimiStaDTDelegate Is Nothing) Then
                Me.onEndSnimiStaDTDelegate = AddressOf Me.OnEndSnimiStaDT
            End If
            If (Me.onSnimiStaDTCompletedDelegate Is Nothing) Then
                Me.onSnimiStaDTCompletedDelegate = AddressOf Me.OnSnimiStaDTCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSnimiStaDTDelegate, New Object() {FirmaID, DT}, Me.onEndSnimiStaDTDelegate, Me.onSnimiStaDTCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same as SnimiStaDT with an extra ZagID after DT. The order FirmaID, DT, ZagID is fixed
        ''' by the interface member it implements.
        ''' </summary>
        Public Function SnimiStaDT_SaBrisanjem(ByVal FirmaID As String, ByVal DT As System.Data.DataTable, ByVal ZagID As Integer) As String Implements LineWin.CloudRM4.ICloudRM4.SnimiStaDT_SaBrisanjem
            ' ZagID travels as a third plain parameter, and 0 or a negative value is sent
            ' unchanged.
            Return MyBase.Channel.SnimiStaDT_SaBrisanjem(FirmaID, DT, ZagID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimiStaDT_SaBrisanjem(ByVal FirmaID As String, ByVal DT As System.Data.DataTable, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM4.ICloudRM4.BeginSnimiStaDT_SaBrisanjem
            Return MyBase.Channel.BeginSnimiStaDT_SaBrisanjem(FirmaID, DT, ZagID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimiStaDT_SaBrisanjem(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM4.ICloudRM4.EndSnimiStaDT_SaBrisanjem
            ' Returns the same String the blocking call would. A fault from the service is thrown
            ' from here on this path.
            Return MyBase.Channel.EndSnimiStaDT_SaBrisanjem(result)
        End Function
        
        ''' <summary>
        ''' Indexes are 0 FirmaID, 1 DT, 2 ZagID.
        ''' </summary>
        Private Function OnBeginSnimiStaDT_SaBrisanjem(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim DT As System.Data.DataTable = CType(inValues(1),System.Data.DataTable)
            ' Index 2 is the boxed Integer ZagID. DT sits between the two scalars, so a shifted
            ' array would try to convert a DataTable to Integer and throw, reported as e.Error.
            Dim ZagID As Integer = CType(inValues(2),Integer)
            Return Me.BeginSnimiStaDT_SaBrisanjem(FirmaID, DT, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A single-element array holding the returned String.
        ''' </summary>
        Private Function OnEndSnimiStaDT_SaBrisanjem(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndSnimiStaDT_SaBrisanjem(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnSnimiStaDT_SaBrisanjemCompleted(ByVal state As Object)
            If (Not (Me.SnimiStaDT_SaBrisanjemCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs)
                RaiseEvent SnimiStaDT_SaBrisanjemCompleted(Me, New SnimiStaDT_SaBrisanjemCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub SnimiStaDT_SaBrisanjemAsync(ByVal FirmaID As String, ByVal DT As System.Data.DataTable, ByVal ZagID As Integer)
            Me.SnimiStaDT_SaBrisanjemAsync(FirmaID, DT, ZagID, Nothing)
        End Sub
        
        ''' <summary>
        ''' OnBeginSnimiStaDT_SaBrisanjem runs inside this call before it returns, so the array is
        ''' read at once. The reply arrives later through SnimiStaDT_SaBrisanjemCompleted.
        ''' </summary>
        Public Overloads Sub SnimiStaDT_SaBrisanjemAsync(ByVal FirmaID As String, ByVal DT As System.Data.DataTable, ByVal ZagID As Integer, ByVal userState As Object)
            If (Me.onBeginSnimiStaDT_SaBrisanjemDelegate Is Nothing) Then
                Me.onBeginSnimiStaDT_SaBrisanjemDelegate = AddressOf Me.OnBeginSnimiStaDT_SaBrisanjem
            End If
            If (Me.onEndSnimiStaDT_SaBrisanjemDelegate Is Nothing) Then
                Me.onEndSnimiStaDT_SaBrisanjemDelegate = AddressOf Me.OnEndSnimiStaDT_SaBrisanjem
            End If
            If (Me.onSnimiStaDT_SaBrisanjemCompletedDelegate Is Nothing) Then
                Me.onSnimiStaDT_SaBrisanjemCompletedDelegate = AddressOf Me.OnSnimiStaDT_SaBrisanjemCompleted
            End If
            ' The array order FirmaID, DT, ZagID must match OnBeginSnimiStaDT_SaBrisanjem.
            MyBase.InvokeAsync(Me.onBeginSnimiStaDT_SaBrisanjemDelegate, New Object() {FirmaID, DT, ZagID}, Me.onEndSnimiStaDT_SaBrisanjemDelegate, Me.onSnimiStaDT_SaBrisanjemCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' oldID and NewZagID are adjacent Integers, so swapping them compiles without complaint.
        ''' Koeficijent is a Decimal and UserID a Guid, both passed by value. The returned String is
        ''' the only result.
        ''' </summary>
        Public Function SnimiStaPrekoCopy(ByVal FirmaID As String, ByVal oldID As Integer, ByVal NewZagID As Integer, ByVal Koeficijent As Decimal, ByVal UserID As System.Guid) As String Implements LineWin.CloudRM4.ICloudRM4.SnimiStaPrekoCopy
            ' Example: Koeficijent 1.5 is sent as the Decimal 1.5 with no rounding on the client
            ' side, and UserID is sent as a Guid value, not as text.
            Return MyBase.Channel.SnimiStaPrekoCopy(FirmaID, oldID, NewZagID, Koeficijent, UserID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimiStaPrekoCopy(ByVal FirmaID As String, ByVal oldID As Integer, ByVal NewZagID As Integer, ByVal Koeficijent As Decimal, ByVal UserID As System.Guid, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM4.ICloudRM4.BeginSnimiStaPrekoCopy
            Return MyBase.Channel.BeginSnimiStaPrekoCopy(FirmaID, oldID, NewZagID, Koeficijent, UserID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimiStaPrekoCopy(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM4.ICloudRM4.EndSnimiStaPrekoCopy
            Return MyBase.Channel.EndSnimiStaPrekoCopy(result)
        End Function
        
        ''' <summary>
        ''' Indexes are 0 FirmaID, 1 oldID, 2 NewZagID, 3 Koeficijent, 4 UserID. UserID arrives
        ''' boxed, and the CType back to Guid throws InvalidCastException if a value of another type
        ''' sits at index 4.
        ''' </summary>
        Private Function OnBeginSnimiStaPrekoCopy(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim oldID As Integer = CType(inValues(1),Integer)
            Dim NewZagID As Integer = CType(inValues(2),Integer)
            ' A boxed Decimal converts back unchanged, so 1.5 stays 1.5. SnimiStaPrekoCopyAsync
            ' takes Decimal, so the slot holds a Decimal rather than a Double that would need
            ' converting.
            Dim Koeficijent As Decimal = CType(inValues(3),Decimal)
            Dim UserID As System.Guid = CType(inValues(4),System.Guid)
            Return Me.BeginSnimiStaPrekoCopy(FirmaID, oldID, NewZagID, Koeficijent, UserID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A single-element array holding the returned String.
        ''' </summary>
        Private Function OnEndSnimiStaPrekoCopy(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndSnimiStaPrekoCopy(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnSnimiStaPrekoCopyCompleted(ByVal state As Object)
            If (Not (Me.SnimiStaPrekoCopyCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs)
                RaiseEvent SnimiStaPrekoCopyCompleted(Me, New SnimiStaPrekoCopyCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub SnimiStaPrekoCopyAsync(ByVal FirmaID As String, ByVal oldID As Integer, ByVal NewZagID As Integer, ByVal Koeficijent As Decimal, ByVal UserID As System.Guid)
            Me.SnimiStaPrekoCopyAsync(FirmaID, oldID, NewZagID, Koeficijent, UserID, Nothing)
        End Sub
        
        Public Overloads Sub SnimiStaPrekoCopyAsync(ByVal FirmaID As String, ByVal oldID As Integer, ByVal NewZagID As Integer, ByVal Koeficijent As Decimal, ByVal UserID As System.Guid, ByVal userState As Object)
            If (Me.onBeginSnimiStaPrekoCopyDelegate Is Nothing) Then
                Me.onBeginSnimiStaPrekoCopyDelegate = AddressOf Me.OnBeginSnimiStaPrekoCopy
            End If
            If (Me.onEndSnimiStaPrekoCopyDelegate Is Nothing) Then
                Me.onEndSnimiStaPrekoCopyDelegate = AddressOf Me.OnEndSnimiStaPrekoCopy
            End If
            If (Me.onSnimiStaPrekoCopyCompletedDelegate Is Nothing) Then
                Me.onSnimiStaPrekoCopyCompletedDelegate = AddressOf Me.OnSnimiStaPrekoCopyCompleted
            End If
            ' The array order FirmaID, oldID, NewZagID, Koeficijent, UserID must match
            ' OnBeginSnimiStaPrekoCopy.
            MyBase.InvokeAsync(Me.onBeginSnimiStaPrekoCopyDelegate, New Object() {FirmaID, oldID, NewZagID, Koeficijent, UserID}, Me.onEndSnimiStaPrekoCopyDelegate, Me.onSnimiStaPrekoCopyCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same request and response types as PopulateGridFaktZagByte; only the service operation
        ''' differs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridSchZagByte(ByVal request As LineWin.CloudRM4.PopulateZagRequeest) As LineWin.CloudRM4.RobnoResponseByte Implements LineWin.CloudRM4.ICloudRM4.PopulateGridSchZagByte
            ' This is the third operation on PopulateZagRequeest and RobnoResponseByte. The three
            ' Byte operations are interchangeable at the type level, so only the member name
            ' decides which one runs.
            Return MyBase.Channel.PopulateGridSchZagByte(request)
        End Function
        
        ''' <summary>
        ''' Bajtovi comes back as received, and IsZip is left for the caller to interpret. Godina,
        ''' Mjesec, VD and Vrsta must fit in a Short.
        ''' </summary>
        Public Function PopulateGridSchZagByte(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal Sifra As String, ByRef IsZip As Boolean, ByRef Odgovor As String) As Byte()
            Dim inValue As LineWin.CloudRM4.PopulateZagRequeest = New LineWin.CloudRM4.PopulateZagRequeest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            inValue.Sifra = Sifra
            ' The call goes through the interface member, so this overload and the request
            ' overload above share one path to the channel.
            Dim retVal As LineWin.CloudRM4.RobnoResponseByte = CType(Me,LineWin.CloudRM4.ICloudRM4).PopulateGridSchZagByte(inValue)
            IsZip = retVal.IsZip
            Odgovor = retVal.Odgovor
            ' IsZip and Odgovor are written before Bajtovi is returned, and whatever the response
            ' holds is passed on without checks.
            Return retVal.Bajtovi
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridSchZagByte(ByVal request As LineWin.CloudRM4.PopulateZagRequeest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM4.ICloudRM4.BeginPopulateGridSchZagByte
            Return MyBase.Channel.BeginPopulateGridSchZagByte(request, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridSchZagByte(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal Sifra As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM4.PopulateZagRequeest = New LineWin.CloudRM4.PopulateZagRequeest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            inValue.Sifra = Sifra
            Return CType(Me,LineWin.CloudRM4.ICloudRM4).BeginPopulateGridSchZagByte(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridSchZagByte(ByVal result As System.IAsyncResult) As LineWin.CloudRM4.RobnoResponseByte Implements LineWin.CloudRM4.ICloudRM4.EndPopulateGridSchZagByte
            Return MyBase.Channel.EndPopulateGridSchZagByte(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridSchZagByte(ByVal result As System.IAsyncResult, ByRef IsZip As Boolean, ByRef Odgovor As String) As Byte()
            Dim retVal As LineWin.CloudRM4.RobnoResponseByte = CType(Me,LineWin.CloudRM4.ICloudRM4).EndPopulateGridSchZagByte(result)
            IsZip = retVal.IsZip
            Odgovor = retVal.Odgovor
            ' Returns Bajtovi and writes IsZip and Odgovor, the same split as the blocking
            ' overload.
            Return retVal.Bajtovi
        End Function
        
        ''' <summary>
        ''' Same eight indexes as OnBeginPopulateGridFaktZagByte, read from the array in
        ''' PopulateGridSchZagByteAsync.
        ''' </summary>
        Private Function OnBeginPopulateGridSchZagByte(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Godina As Short = CType(inValues(1),Short)
            Dim Konto As String = CType(inValues(2),String)
            Dim Mjesec As Short = CType(inValues(3),Short)
            Dim VD As Short = CType(inValues(4),Short)
            Dim Vrsta As Short = CType(inValues(5),Short)
            Dim Juzer As String = CType(inValues(6),String)
            Dim Sifra As String = CType(inValues(7),String)
            Return Me.BeginPopulateGridSchZagByte(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, Sifra, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The result order is IsZip, Odgovor, then the byte array.
        ''' </summary>
        Private Function OnEndPopulateGridSchZagByte(ByVal result As System.IAsyncResult) As Object()
            Dim IsZip As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)
            Dim Odgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal() As Byte = Me.EndPopulateGridSchZagByte(result, IsZip, Odgovor)
            ' Same three-slot layout as the other Byte operations. A handler routine shared among
            ' them can read index 0 for IsZip and index 2 for the bytes in any of them.
            Return New Object() {IsZip, Odgovor, retVal}
        End Function
        
        Private Sub OnPopulateGridSchZagByteCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridSchZagByteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridSchZagByteCompleted(Me, New PopulateGridSchZagByteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub PopulateGridSchZagByteAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal Sifra As String)
            Me.PopulateGridSchZagByteAsync(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, Sifra, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds a fresh eight-item array for each call. Its Shorts are boxed here and converted
        ''' back in OnBeginPopulateGridSchZagByte.
        ''' </summary>
        Public Overloads Sub PopulateGridSchZagByteAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal Sifra As String, ByVal userState As Object)
            If (Me.onBeginPopulateGridSchZagByteDelegate Is Nothing) Then
                Me.onBeginPopulateGridSchZagByteDelegate = AddressOf Me.OnBeginPopulateGridSchZagByte
            End If
            If (Me.onEndPopulateGridSchZagByteDelegate Is Nothing) Then
                Me.onEndPopulateGridSchZagByteDelegate = AddressOf Me.OnEndPopulateGridSchZagByte
            End If
            If (Me.onPopulateGridSchZagByteCompletedDelegate Is Nothing) Then
                Me.onPopulateGridSchZagByteCompletedDelegate = AddressOf Me.OnPopulateGridSchZagByteCompleted
            End If
            ' The array order must match OnBeginPopulateGridSchZagByte.
            MyBase.InvokeAsync(Me.onBeginPopulateGridSchZagByteDelegate, New Object() {FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, Sifra}, Me.onEndPopulateGridSchZagByteDelegate, Me.onPopulateGridSchZagByteCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same PopulateStavkeRequest and RobnoResponse as PopulateGridFaktSta, sent to a different
        ''' operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridSchSta(ByVal request As LineWin.CloudRM4.PopulateStavkeRequest) As LineWin.CloudRM4.RobnoResponse Implements LineWin.CloudRM4.ICloudRM4.PopulateGridSchSta
            ' Same request and reply types as PopulateGridFaktNP and PopulateGridFaktSta.
            Return MyBase.Channel.PopulateGridSchSta(request)
        End Function
        
        ''' <summary>
        ''' Returns retDS as a DataTable, with sMessage ByRef.
        ''' </summary>
        Public Function PopulateGridSchSta(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRM4.PopulateStavkeRequest = New LineWin.CloudRM4.PopulateStavkeRequest()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            Dim retVal As LineWin.CloudRM4.RobnoResponse = CType(Me,LineWin.CloudRM4.ICloudRM4).PopulateGridSchSta(inValue)
            sMessage = retVal.sMessage
            ' retDS passes through unchecked, so a reply without a table returns Nothing.
            Return retVal.retDS
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridSchSta(ByVal request As LineWin.CloudRM4.PopulateStavkeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM4.ICloudRM4.BeginPopulateGridSchSta
            Return MyBase.Channel.BeginPopulateGridSchSta(request, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridSchSta(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM4.PopulateStavkeRequest = New LineWin.CloudRM4.PopulateStavkeRequest()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            Return CType(Me,LineWin.CloudRM4.ICloudRM4).BeginPopulateGridSchSta(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridSchSta(ByVal result As System.IAsyncResult) As LineWin.CloudRM4.RobnoResponse Implements LineWin.CloudRM4.ICloudRM4.EndPopulateGridSchSta
            Return MyBase.Channel.EndPopulateGridSchSta(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridSchSta(ByVal result As System.IAsyncResult, ByRef sMessage As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRM4.RobnoResponse = CType(Me,LineWin.CloudRM4.ICloudRM4).EndPopulateGridSchSta(result)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Index 0 is FirmaID and index 1 is ZagID.
        ''' </summary>
        Private Function OnBeginPopulateGridSchSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            ' Index 1 unboxes to Integer. The array comes only from PopulateGridSchStaAsync, which
            ' takes ZagID As Integer.
            Return Me.BeginPopulateGridSchSta(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The result order is sMessage, then the DataTable.
        ''' </summary>
        Private Function OnEndPopulateGridSchSta(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndPopulateGridSchSta(result, sMessage)
            ' Results hold sMessage at index 0 and the DataTable at index 1, the layout shared
            ' with FaktNP and FaktSta.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnPopulateGridSchStaCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridSchStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridSchStaCompleted(Me, New PopulateGridSchStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub PopulateGridSchStaAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            Me.PopulateGridSchStaAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each call builds {FirmaID, ZagID}, which OnBeginPopulateGridSchSta reads at indexes 0
        ''' and 1.
        ''' </summary>
        Public Overloads Sub PopulateGridSchStaAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            If (Me.onBeginPopulateGridSchStaDelegate Is Nothing) Then
                Me.onBeginPopulateGridSchStaDelegate = AddressOf Me.OnBeginPopulateGridSchSta
            End If
            If (Me.onEndPopulateGridSchStaDelegate Is Nothing) Then
                Me.onEndPopulateGridSchStaDelegate = AddressOf Me.OnEndPopulateGridSchSta
            End If
            If (Me.onPopulateGridSchStaCompletedDelegate Is Nothing) Then
                Me.onPopulateGridSchStaCompletedDelegate = AddressOf Me.OnPopulateGridSchStaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPopulateGridSchStaDelegate, New Object() {FirmaID, ZagID}, Me.onEndPopulateGridSchStaDelegate, Me.onPopulateGridSchStaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Plain parameters and a DataSet result. There is no separate message output as in the
        ''' PopulateGrid calls.
        ''' </summary>
        Public Function FaktureSch_LoadZag(ByVal FirmaID As String, ByVal ZagID As Integer) As System.Data.DataSet Implements LineWin.CloudRM4.ICloudRM4.FaktureSch_LoadZag
            ' Both arguments go directly to the channel. ZagID is sent as given, with no
            ' client-side range check.
            Return MyBase.Channel.FaktureSch_LoadZag(FirmaID, ZagID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFaktureSch_LoadZag(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM4.ICloudRM4.BeginFaktureSch_LoadZag
            Return MyBase.Channel.BeginFaktureSch_LoadZag(FirmaID, ZagID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFaktureSch_LoadZag(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM4.ICloudRM4.EndFaktureSch_LoadZag
            Return MyBase.Channel.EndFaktureSch_LoadZag(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is FirmaID and index 1 is ZagID.
        ''' </summary>
        Private Function OnBeginFaktureSch_LoadZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' Index 1 unboxes to Integer. FaktureSch_LoadZagAsync takes ZagID As Integer, so the
            ' slot holds one.
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginFaktureSch_LoadZag(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A single-element array holding the DataSet.
        ''' </summary>
        Private Function OnEndFaktureSch_LoadZag(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndFaktureSch_LoadZag(result)
            ' Example: a DataSet with three tables becomes the only slot. There is no message
            ' slot, so index 1 does not exist in these Results.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnFaktureSch_LoadZagCompleted(ByVal state As Object)
            If (Not (Me.FaktureSch_LoadZagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs)
                RaiseEvent FaktureSch_LoadZagCompleted(Me, New FaktureSch_LoadZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub FaktureSch_LoadZagAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            Me.FaktureSch_LoadZagAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Unlike the PopulateGrid Async methods, this handler gets only a DataSet, so failures
        ''' show up only through e.Error.
        ''' </summary>
        Public Overloads Sub FaktureSch_LoadZagAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            If (Me.onBeginFaktureSch_LoadZagDelegate Is Nothing) Then
                Me.onBeginFaktureSch_LoadZagDelegate = AddressOf Me.OnBeginFaktureSch_LoadZag
            End If
            If (Me.onEndFaktureSch_LoadZagDelegate Is Nothing) Then
                Me.onEndFaktureSch_LoadZagDelegate = AddressOf Me.OnEndFaktureSch_LoadZag
            End If
            If (Me.onFaktureSch_LoadZagCompletedDelegate Is Nothing) Then
                Me.onFaktureSch_LoadZagCompletedDelegate = AddressOf Me.OnFaktureSch_LoadZagCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginFaktureSch_LoadZagDelegate, New Object() {FirmaID, ZagID}, Me.onEndFaktureSch_LoadZagDelegate, Me.onFaktureSch_LoadZagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Keyed by StaID rather than ZagID, though both are Integers and either compiles here.
        ''' </summary>
        Public Function FaktureSch_LoadSta(ByVal FirmaID As String, ByVal StaID As Integer) As System.Data.DataSet Implements LineWin.CloudRM4.ICloudRM4.FaktureSch_LoadSta
            ' Both arguments go directly to the channel, and StaID is sent as given.
            Return MyBase.Channel.FaktureSch_LoadSta(FirmaID, StaID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFaktureSch_LoadSta(ByVal FirmaID As String, ByVal StaID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM4.ICloudRM4.BeginFaktureSch_LoadSta
            Return MyBase.Channel.BeginFaktureSch_LoadSta(FirmaID, StaID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFaktureSch_LoadSta(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM4.ICloudRM4.EndFaktureSch_LoadSta
            Return MyBase.Channel.EndFaktureSch_LoadSta(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is FirmaID and index 1 is StaID.
        ''' </summary>
        Private Function OnBeginFaktureSch_LoadSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' Index 1 is StaID, unboxed as Integer from the array that FaktureSch_LoadStaAsync
            ' builds.
            Dim StaID As Integer = CType(inValues(1),Integer)
            Return Me.BeginFaktureSch_LoadSta(FirmaID, StaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A single-element array holding the DataSet.
        ''' </summary>
        Private Function OnEndFaktureSch_LoadSta(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndFaktureSch_LoadSta(result)
            ' A Nothing DataSet is still wrapped, which gives a one-item array holding Nothing.
            ' Handlers test the first result for Nothing only after e.Error is clear.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnFaktureSch_LoadStaCompleted(ByVal state As Object)
            If (Not (Me.FaktureSch_LoadStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs)
                RaiseEvent FaktureSch_LoadStaCompleted(Me, New FaktureSch_LoadStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub FaktureSch_LoadStaAsync(ByVal FirmaID As String, ByVal StaID As Integer)
            Me.FaktureSch_LoadStaAsync(FirmaID, StaID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each call creates {FirmaID, StaID}. Putting a ZagID in the StaID slot would go unnoticed
        ''' at run time, because both are Integers.
        ''' </summary>
        Public Overloads Sub FaktureSch_LoadStaAsync(ByVal FirmaID As String, ByVal StaID As Integer, ByVal userState As Object)
            If (Me.onBeginFaktureSch_LoadStaDelegate Is Nothing) Then
                Me.onBeginFaktureSch_LoadStaDelegate = AddressOf Me.OnBeginFaktureSch_LoadSta
            End If
            If (Me.onEndFaktureSch_LoadStaDelegate Is Nothing) Then
                Me.onEndFaktureSch_LoadStaDelegate = AddressOf Me.OnEndFaktureSch_LoadSta
            End If
            If (Me.onFaktureSch_LoadStaCompletedDelegate Is Nothing) Then
                Me.onFaktureSch_LoadStaCompletedDelegate = AddressOf Me.OnFaktureSch_LoadStaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginFaktureSch_LoadStaDelegate, New Object() {FirmaID, StaID}, Me.onEndFaktureSch_LoadStaDelegate, Me.onFaktureSch_LoadStaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes only FirmaID and returns a DataSet.
        ''' </summary>
        Public Function FaktureSch_CboSifre(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRM4.ICloudRM4.FaktureSch_CboSifre
            ' This operation has a single input. FirmaID goes straight to the channel, and the
            ' DataSet comes back as the only result.
            Return MyBase.Channel.FaktureSch_CboSifre(FirmaID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFaktureSch_CboSifre(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM4.ICloudRM4.BeginFaktureSch_CboSifre
            Return MyBase.Channel.BeginFaktureSch_CboSifre(FirmaID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFaktureSch_CboSifre(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM4.ICloudRM4.EndFaktureSch_CboSifre
            Return MyBase.Channel.EndFaktureSch_CboSifre(result)
        End Function
        
        ''' <summary>
        ''' The only index is 0, FirmaID.
        ''' </summary>
        Private Function OnBeginFaktureSch_CboSifre(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' Only index 0 is read, so extra items in the array would be ignored rather than
            ' rejected.
            Return Me.BeginFaktureSch_CboSifre(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A single-element array holding the DataSet.
        ''' </summary>
        Private Function OnEndFaktureSch_CboSifre(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndFaktureSch_CboSifre(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnFaktureSch_CboSifreCompleted(ByVal state As Object)
            If (Not (Me.FaktureSch_CboSifreCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM4.ICloudRM4).InvokeAsyncCompletedEventArgs)
                RaiseEvent FaktureSch_CboSifreCompleted(Me, New FaktureSch_CboSifreCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState. Concurrent calls for different FirmaID values then complete
        ''' with no userState to tell them apart, and the handler has only the returned DataSet to
        ''' go by.
        ''' </summary>
        Public Overloads Sub FaktureSch_CboSifreAsync(ByVal FirmaID As String)
            Me.FaktureSch_CboSifreAsync(FirmaID, Nothing)
        End Sub
        
        Public Overloads Sub FaktureSch_CboSifreAsync(ByVal FirmaID As String, ByVal userState As Object)
            If (Me.onBeginFaktureSch_CboSifreDelegate Is Nothing) Then
                Me.onBeginFaktureSch_CboSifreDelegate = AddressOf Me.OnBeginFaktureSch_CboSifre
            End If
            If (Me.onEndFaktureSch_CboSifreDelegate Is Nothing) Then
                Me.onEndFaktureSch_CboSifreDelegate = AddressOf Me.OnEndFaktureSch_CboSifre
            End If
            If (Me.onFaktureSch_CboSifreCompletedDelegate Is Nothing) Then
                Me.onFaktureSch_CboSifreCompletedDelegate = AddressOf Me.OnFaktureSch_CboSifreCompleted
            End If
            ' A one-element array. OnBeginFaktureSch_CboSifre reads only index 0.
            MyBase.InvokeAsync(Me.onBeginFaktureSch_CboSifreDelegate, New Object() {FirmaID}, Me.onEndFaktureSch_CboSifreDelegate, Me.onFaktureSch_CboSifreCompletedDelegate, userState)
        End Sub
    End Class
    
End Namespace
