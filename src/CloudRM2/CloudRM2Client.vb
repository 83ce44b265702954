' Client, event-args and reply types that callers and the contract name and no file declared, written in the generated shape of the sibling CloudRMPOS proxy.
Option Strict Off
Option Explicit On


Namespace CloudRM2
    
    ''' <summary>
    ''' Proxy for the ICloudRM2 contract, built on ClientBase, which creates and owns the channel
    ''' that every call below is forwarded to. Each of the four operations is offered three ways: a
    ''' blocking call, a Begin/End pair, and an event-based XxxAsync method. That method's
    ''' completion raises the matching XxxCompleted event with a typed event-args class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudRM2Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM2.ICloudRM2)
        Implements LineWin.CloudRM2.ICloudRM2
        
        ''' <summary>
        ''' Delegates for the event-based SaveZag path start as Nothing. They are created on the
        ''' first SaveZagAsync call and then reused, so later calls allocate no new delegates.
        ''' </summary>
        Private onBeginSaveZagDelegate As BeginOperationDelegate
        
        Private onEndSaveZagDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion callback handed to InvokeAsync. ClientBase posts it through the
        ''' synchronization context captured when the call started, so on a UI thread the Completed
        ''' event is raised back on that thread.
        ''' </summary>
        Private onSaveZagCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginEMI_Predracuni_Stavke_ExcelDelegate As BeginOperationDelegate
        
        Private onEndEMI_Predracuni_Stavke_ExcelDelegate As EndOperationDelegate
        
        Private onEMI_Predracuni_Stavke_ExcelCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSaveKorpuQuantumDelegate As BeginOperationDelegate
        
        Private onEndSaveKorpuQuantumDelegate As EndOperationDelegate
        
        Private onSaveKorpuQuantumCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPripremiUpdatePricesQuantumDelegate As BeginOperationDelegate
        
        Private onEndPripremiUpdatePricesQuantumDelegate As EndOperationDelegate
        
        Private onPripremiUpdatePricesQuantumCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Reads the endpoint from the application configuration. With no name given, the
        ''' configuration must hold exactly one endpoint for this contract, or construction throws.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configuration entry for binding and behaviors, but replaces its address
        ''' with the string given.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client wholly from code, so no configuration entry is needed.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Raised from OnSaveZagCompleted when a SaveZagAsync call ends, whether it succeeded,
        ''' failed or was cancelled. Errors arrive inside the event args and are not thrown.
        ''' </summary>
        Public Event SaveZagCompleted As System.EventHandler(Of SaveZagCompletedEventArgs)
        
        Public Event EMI_Predracuni_Stavke_ExcelCompleted As System.EventHandler(Of EMI_Predracuni_Stavke_ExcelCompletedEventArgs)
        
        Public Event SaveKorpuQuantumCompleted As System.EventHandler(Of SaveKorpuQuantumCompletedEventArgs)
        
        Public Event PripremiUpdatePricesQuantumCompleted As System.EventHandler(Of PripremiUpdatePricesQuantumCompletedEventArgs)
        
        ''' <summary>
        ''' Blocking call; faults and communication errors surface here as exceptions. ClientBase
        ''' opens the channel on first use if the client is not already open.
        ''' </summary>
        Public Function SaveZag(ByVal request As LineWin.CloudRM2.RobnoSnimiZagRequest) As LineWin.CloudRM2.RobnoSnimiResponse Implements LineWin.CloudRM2.ICloudRM2.SaveZag
            Return MyBase.Channel.SaveZag(request)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking. The returned IAsyncResult must be passed to EndSaveZag
        ''' to get the reply or the exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSaveZag(ByVal request As LineWin.CloudRM2.RobnoSnimiZagRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM2.ICloudRM2.BeginSaveZag
            Return MyBase.Channel.BeginSaveZag(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply has arrived if the call has not finished yet, then returns the
        ''' reply or rethrows the call's exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSaveZag(ByVal result As System.IAsyncResult) As LineWin.CloudRM2.RobnoSnimiResponse Implements LineWin.CloudRM2.ICloudRM2.EndSaveZag
            Return MyBase.Channel.EndSaveZag(result)
        End Function
        
        ''' <summary>
        ''' Adapter for InvokeAsync, which passes arguments as an object array. Position 0 must hold
        ''' the request, because SaveZagAsync packs it there.
        ''' </summary>
        Private Function OnBeginSaveZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim request As LineWin.CloudRM2.RobnoSnimiZagRequest = CType(inValues(0),LineWin.CloudRM2.RobnoSnimiZagRequest)
            Return Me.BeginSaveZag(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single reply in a one-element array. SaveZagCompletedEventArgs reads it back
        ''' from index 0, so both sides must agree on that position.
        ''' </summary>
        Private Function OnEndSaveZag(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As LineWin.CloudRM2.RobnoSnimiResponse = Me.EndSaveZag(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' The state object is the InvokeAsyncCompletedEventArgs that ClientBase built after
        ''' calling OnEndSaveZag, or after the call failed.
        ''' </summary>
        Private Sub OnSaveZagCompleted(ByVal state As Object)
            ' SaveZagCompletedEvent is the hidden backing field VB creates for the event. Checking
            ' it skips building event args when nobody has subscribed.
            If (Not (Me.SaveZagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM2.ICloudRM2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM2.ICloudRM2).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across, so the typed args can
                ' rethrow the error when Result is read.
                RaiseEvent SaveZagCompleted(Me, New SaveZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as user state. Callers that run several overlapping SaveZag calls need
        ''' the other overload to tell the completions apart.
        ''' </summary>
        Public Overloads Sub SaveZagAsync(ByVal request As LineWin.CloudRM2.RobnoSnimiZagRequest)
            Me.SaveZagAsync(request, Nothing)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync calls OnBeginSaveZag with the packed request, then OnEndSaveZag when the
        ''' reply arrives, then OnSaveZagCompleted with the results, in that order.
        ''' </summary>
        Public Overloads Sub SaveZagAsync(ByVal request As LineWin.CloudRM2.RobnoSnimiZagRequest, ByVal userState As Object)
            If (Me.onBeginSaveZagDelegate Is Nothing) Then
                Me.onBeginSaveZagDelegate = AddressOf Me.OnBeginSaveZag
            End If
            If (Me.onEndSaveZagDelegate Is Nothing) Then
                Me.onEndSaveZagDelegate = AddressOf Me.OnEndSaveZag
            End If
            If (Me.onSaveZagCompletedDelegate Is Nothing) Then
                Me.onSaveZagCompletedDelegate = AddressOf Me.OnSaveZagCompleted
            End If
            ' Returns at once; the reply, or any error from the End call, reaches the caller only
            ' through SaveZagCompleted.
            MyBase.InvokeAsync(Me.onBeginSaveZagDelegate, New Object() {request}, Me.onEndSaveZagDelegate, Me.onSaveZagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same blocking pattern as SaveZag, applied to the EMI_Predracuni_Stavke_Excel request and
        ''' response pair.
        ''' </summary>
        Public Function EMI_Predracuni_Stavke_Excel(ByVal request As LineWin.CloudRM2.EMI_Predracuni_Stavke_ExcelRequest) As LineWin.CloudRM2.EMI_Predracuni_Stavke_ExcelResponse Implements LineWin.CloudRM2.ICloudRM2.EMI_Predracuni_Stavke_Excel
            Return MyBase.Channel.EMI_Predracuni_Stavke_Excel(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginEMI_Predracuni_Stavke_Excel(ByVal request As LineWin.CloudRM2.EMI_Predracuni_Stavke_ExcelRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM2.ICloudRM2.BeginEMI_Predracuni_Stavke_Excel
            Return MyBase.Channel.BeginEMI_Predracuni_Stavke_Excel(request, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndEMI_Predracuni_Stavke_Excel(ByVal result As System.IAsyncResult) As LineWin.CloudRM2.EMI_Predracuni_Stavke_ExcelResponse Implements LineWin.CloudRM2.ICloudRM2.EndEMI_Predracuni_Stavke_Excel
            Return MyBase.Channel.EndEMI_Predracuni_Stavke_Excel(result)
        End Function
        
        ''' <summary>
        ''' The cast expects an EMI_Predracuni_Stavke_ExcelRequest at index 0; the only place that
        ''' sets this delegate is EMI_Predracuni_Stavke_ExcelAsync, which packs exactly that.
        ''' </summary>
        Private Function OnBeginEMI_Predracuni_Stavke_Excel(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim request As LineWin.CloudRM2.EMI_Predracuni_Stavke_ExcelRequest = CType(inValues(0),LineWin.CloudRM2.EMI_Predracuni_Stavke_ExcelRequest)
            Return Me.BeginEMI_Predracuni_Stavke_Excel(request, callback, asyncState)
        End Function
        
        Private Function OnEndEMI_Predracuni_Stavke_Excel(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As LineWin.CloudRM2.EMI_Predracuni_Stavke_ExcelResponse = Me.EndEMI_Predracuni_Stavke_Excel(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Skips the cast and the event-args allocation when EMI_Predracuni_Stavke_ExcelCompleted
        ''' has no handlers.
        ''' </summary>
        Private Sub OnEMI_Predracuni_Stavke_ExcelCompleted(ByVal state As Object)
            If (Not (Me.EMI_Predracuni_Stavke_ExcelCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM2.ICloudRM2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM2.ICloudRM2).InvokeAsyncCompletedEventArgs)
                RaiseEvent EMI_Predracuni_Stavke_ExcelCompleted(Me, New EMI_Predracuni_Stavke_ExcelCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub EMI_Predracuni_Stavke_ExcelAsync(ByVal request As LineWin.CloudRM2.EMI_Predracuni_Stavke_ExcelRequest)
            Me.EMI_Predracuni_Stavke_ExcelAsync(request, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each operation has its own delegate set, so different operations never share callbacks.
        ''' Concurrent calls of the same operation share these delegates and are told apart only by
        ''' userState.
        ''' </summary>
        Public Overloads Sub EMI_Predracuni_Stavke_ExcelAsync(ByVal request As LineWin.CloudRM2.EMI_Predracuni_Stavke_ExcelRequest, ByVal userState As Object)
            If (Me.onBeginEMI_Predracuni_Stavke_ExcelDelegate Is Nothing) Then
                Me.onBeginEMI_Predracuni_Stavke_ExcelDelegate = AddressOf Me.OnBeginEMI_Predracuni_Stavke_Excel
            End If
            If (Me.onEndEMI_Predracuni_Stavke_ExcelDelegate Is Nothing) Then
                Me.onEndEMI_Predracuni_Stavke_ExcelDelegate = AddressOf Me.OnEndEMI_Predracuni_Stavke_Excel
            End If
            If (Me.onEMI_Predracuni_Stavke_ExcelCompletedDelegate Is Nothing) Then
                Me.onEMI_Predracuni_Stavke_ExcelCompletedDelegate = AddressOf Me.OnEMI_Predracuni_Stavke_ExcelCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginEMI_Predracuni_Stavke_ExcelDelegate, New Object() {request}, Me.onEndEMI_Predracuni_Stavke_ExcelDelegate, Me.onEMI_Predracuni_Stavke_ExcelCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards SaveKorpuQuantumRequest to the channel and returns its typed reply unchanged.
        ''' </summary>
        Public Function SaveKorpuQuantum(ByVal request As LineWin.CloudRM2.SaveKorpuQuantumRequest) As LineWin.CloudRM2.SaveKorpuQuantumResponse Implements LineWin.CloudRM2.ICloudRM2.SaveKorpuQuantum
            Return MyBase.Channel.SaveKorpuQuantum(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSaveKorpuQuantum(ByVal request As LineWin.CloudRM2.SaveKorpuQuantumRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM2.ICloudRM2.BeginSaveKorpuQuantum
            Return MyBase.Channel.BeginSaveKorpuQuantum(request, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSaveKorpuQuantum(ByVal result As System.IAsyncResult) As LineWin.CloudRM2.SaveKorpuQuantumResponse Implements LineWin.CloudRM2.ICloudRM2.EndSaveKorpuQuantum
            Return MyBase.Channel.EndSaveKorpuQuantum(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the request that SaveKorpuQuantumAsync placed at index 0 and starts the channel
        ''' call with the callback and state supplied by InvokeAsync.
        ''' </summary>
        Private Function OnBeginSaveKorpuQuantum(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim request As LineWin.CloudRM2.SaveKorpuQuantumRequest = CType(inValues(0),LineWin.CloudRM2.SaveKorpuQuantumRequest)
            Return Me.BeginSaveKorpuQuantum(request, callback, asyncState)
        End Function
        
        Private Function OnEndSaveKorpuQuantum(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As LineWin.CloudRM2.SaveKorpuQuantumResponse = Me.EndSaveKorpuQuantum(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' The event is raised with this client as sender, so one handler can serve several client
        ''' instances.
        ''' </summary>
        Private Sub OnSaveKorpuQuantumCompleted(ByVal state As Object)
            If (Not (Me.SaveKorpuQuantumCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM2.ICloudRM2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM2.ICloudRM2).InvokeAsyncCompletedEventArgs)
                RaiseEvent SaveKorpuQuantumCompleted(Me, New SaveKorpuQuantumCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub SaveKorpuQuantumAsync(ByVal request As LineWin.CloudRM2.SaveKorpuQuantumRequest)
            Me.SaveKorpuQuantumAsync(request, Nothing)
        End Sub
        
        ''' <summary>
        ''' The user state passed here comes back unchanged as UserState in
        ''' SaveKorpuQuantumCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub SaveKorpuQuantumAsync(ByVal request As LineWin.CloudRM2.SaveKorpuQuantumRequest, ByVal userState As Object)
            If (Me.onBeginSaveKorpuQuantumDelegate Is Nothing) Then
                Me.onBeginSaveKorpuQuantumDelegate = AddressOf Me.OnBeginSaveKorpuQuantum
            End If
            If (Me.onEndSaveKorpuQuantumDelegate Is Nothing) Then
                Me.onEndSaveKorpuQuantumDelegate = AddressOf Me.OnEndSaveKorpuQuantum
            End If
            If (Me.onSaveKorpuQuantumCompletedDelegate Is Nothing) Then
                Me.onSaveKorpuQuantumCompletedDelegate = AddressOf Me.OnSaveKorpuQuantumCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSaveKorpuQuantumDelegate, New Object() {request}, Me.onEndSaveKorpuQuantumDelegate, Me.onSaveKorpuQuantumCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' The reply type, declared below, has no members, so a successful return carries no data.
        ''' What matters is that the call finished without throwing.
        ''' </summary>
        Public Function PripremiUpdatePricesQuantum(ByVal request As LineWin.CloudRM2.PripremiUpdatePricesQuantumRequest) As LineWin.CloudRM2.PripremiUpdatePricesQuantumResponse Implements LineWin.CloudRM2.ICloudRM2.PripremiUpdatePricesQuantum
            Return MyBase.Channel.PripremiUpdatePricesQuantum(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPripremiUpdatePricesQuantum(ByVal request As LineWin.CloudRM2.PripremiUpdatePricesQuantumRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM2.ICloudRM2.BeginPripremiUpdatePricesQuantum
            Return MyBase.Channel.BeginPripremiUpdatePricesQuantum(request, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPripremiUpdatePricesQuantum(ByVal result As System.IAsyncResult) As LineWin.CloudRM2.PripremiUpdatePricesQuantumResponse Implements LineWin.CloudRM2.ICloudRM2.EndPripremiUpdatePricesQuantum
            Return MyBase.Channel.EndPripremiUpdatePricesQuantum(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the request placed at index 0 by PripremiUpdatePricesQuantumAsync.
        ''' </summary>
        Private Function OnBeginPripremiUpdatePricesQuantum(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim request As LineWin.CloudRM2.PripremiUpdatePricesQuantumRequest = CType(inValues(0),LineWin.CloudRM2.PripremiUpdatePricesQuantumRequest)
            Return Me.BeginPripremiUpdatePricesQuantum(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Even an empty reply is wrapped, so the event args always find an object at index 0 after
        ''' a successful call.
        ''' </summary>
        Private Function OnEndPripremiUpdatePricesQuantum(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As LineWin.CloudRM2.PripremiUpdatePricesQuantumResponse = Me.EndPripremiUpdatePricesQuantum(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnPripremiUpdatePricesQuantumCompleted(ByVal state As Object)
            If (Not (Me.PripremiUpdatePricesQuantumCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM2.ICloudRM2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM2.ICloudRM2).InvokeAsyncCompletedEventArgs)
                RaiseEvent PripremiUpdatePricesQuantumCompleted(Me, New PripremiUpdatePricesQuantumCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub PripremiUpdatePricesQuantumAsync(ByVal request As LineWin.CloudRM2.PripremiUpdatePricesQuantumRequest)
            Me.PripremiUpdatePricesQuantumAsync(request, Nothing)
        End Sub
        
        ''' <summary>
        ''' Delegates are cached per client instance; a new client instance creates its own set on
        ''' its first call.
        ''' </summary>
        Public Overloads Sub PripremiUpdatePricesQuantumAsync(ByVal request As LineWin.CloudRM2.PripremiUpdatePricesQuantumRequest, ByVal userState As Object)
            If (Me.onBeginPripremiUpdatePricesQuantumDelegate Is Nothing) Then
                Me.onBeginPripremiUpdatePricesQuantumDelegate = AddressOf Me.OnBeginPripremiUpdatePricesQuantum
            End If
            If (Me.onEndPripremiUpdatePricesQuantumDelegate Is Nothing) Then
                Me.onEndPripremiUpdatePricesQuantumDelegate = AddressOf Me.OnEndPripremiUpdatePricesQuantum
            End If
            If (Me.onPripremiUpdatePricesQuantumCompletedDelegate Is Nothing) Then
                Me.onPripremiUpdatePricesQuantumCompletedDelegate = AddressOf Me.OnPripremiUpdatePricesQuantumCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPripremiUpdatePricesQuantumDelegate, New Object() {request}, Me.onEndPripremiUpdatePricesQuantumDelegate, Me.onPripremiUpdatePricesQuantumCompletedDelegate, userState)
        End Sub
        
    End Class
    
    ''' <summary>
    ''' Typed event args for SaveZagCompleted. They hold the raw result array from OnEndSaveZag and
    ''' expose the reply through Result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SaveZagCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Read only after RaiseExceptionIfNecessary, so on a failed or cancelled call its contents
        ''' are never reached.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading Result throws when the call failed (a TargetInvocationException wrapping Error)
        ''' or was cancelled (an InvalidOperationException). Check Error and Cancelled first to
        ''' avoid that.
        ''' </summary>
        Public ReadOnly Property Result() As LineWin.CloudRM2.RobnoSnimiResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 0 matches the one-element array built in OnEndSaveZag.
                Return CType(Me.results(0),LineWin.CloudRM2.RobnoSnimiResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same pattern as SaveZagCompletedEventArgs, typed for the EMI_Predracuni_Stavke_Excel reply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class EMI_Predracuni_Stavke_ExcelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As LineWin.CloudRM2.EMI_Predracuni_Stavke_ExcelResponse
            Get
                ' Guards the array access below; results is only indexed when the call produced a
                ' reply.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),LineWin.CloudRM2.EMI_Predracuni_Stavke_ExcelResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the SaveKorpuQuantum outcome from OnSaveKorpuQuantumCompleted to the event's
    ''' handlers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SaveKorpuQuantumCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As LineWin.CloudRM2.SaveKorpuQuantumResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast succeeds because OnEndSaveKorpuQuantum places only a
                ' SaveKorpuQuantumResponse at index 0.
                Return CType(Me.results(0),LineWin.CloudRM2.SaveKorpuQuantumResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Typed args for PripremiUpdatePricesQuantumCompleted. Result exists for symmetry, but the
    ''' reply it returns has nothing to read.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PripremiUpdatePricesQuantumCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As LineWin.CloudRM2.PripremiUpdatePricesQuantumResponse
            Get
                ' Even with an empty reply, failure or cancellation still throws here, so handlers
                ' should check Error to learn whether the call succeeded.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),LineWin.CloudRM2.PripremiUpdatePricesQuantumResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Empty wrapped contract: the reply element has no children, so the
    ''' PripremiUpdatePricesQuantum call yields only a new instance with no data in it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PripremiUpdatePricesQuantumResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PripremiUpdatePricesQuantumResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
End Namespace
