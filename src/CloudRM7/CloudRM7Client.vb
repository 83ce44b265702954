' Namespace CloudRM7 holds a service client for the ICloudRM7 contract, exposing two remote
' operations, SaveSta and RadniNalozi_OsvjeziNCMaterijala, each returning a RobnoSnimiResponse.
' Each operation comes in three forms: a blocking call, a Begin/End pair, and an event-based Async
' method. Those forms all forward to the channel that ClientBase supplies. In the Async form,
' ClientBase.InvokeAsync calls a private begin adapter, then a private end adapter once the reply
' arrives, then a completed handler that raises the public event. The three adapters per operation
' are held in lazily created delegate fields shared across calls on one client instance.
Namespace CloudRM7
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudRM7Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM7.ICloudRM7)
        Implements LineWin.CloudRM7.ICloudRM7
        
        ''' <summary>
        ''' The three SaveSta delegates are created on first use by SaveStaAsync and then reused for
        ''' every later call, so repeated async calls do not allocate new delegates.
        ''' </summary>
        Private onBeginSaveStaDelegate As BeginOperationDelegate
        
        Private onEndSaveStaDelegate As EndOperationDelegate
        
        Private onSaveStaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The same lazy delegate cache as for SaveSta, kept separately for the
        ''' RadniNalozi_OsvjeziNCMaterijala operation.
        ''' </summary>
        Private onBeginRadniNalozi_OsvjeziNCMaterijalaDelegate As BeginOperationDelegate
        
        Private onEndRadniNalozi_OsvjeziNCMaterijalaDelegate As EndOperationDelegate
        
        Private onRadniNalozi_OsvjeziNCMaterijalaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The constructor without arguments lets ClientBase take the endpoint from configuration;
        ''' the other overloads name a configured endpoint, override its address, or supply binding
        ''' and address directly without configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Raised only by the Async overloads, never by the blocking or Begin/End forms; subscribe
        ''' before calling SaveStaAsync.
        ''' </summary>
        Public Event SaveStaCompleted As System.EventHandler(Of SaveStaCompletedEventArgs)
        
        Public Event RadniNalozi_OsvjeziNCMaterijalaCompleted As System.EventHandler(Of RadniNalozi_OsvjeziNCMaterijalaCompletedEventArgs)
        
        ''' <summary>
        ''' Blocks the calling thread until the service replies; a communication or service fault
        ''' surfaces here as an exception.
        ''' </summary>
        Public Function SaveSta(ByVal request As RobnoSnimiStaRequest) As RobnoSnimiResponse Implements ICloudRM7.SaveSta
            Return MyBase.Channel.SaveSta(request)
        End Function
        
        ''' <summary>
        ''' Begin/End pattern passed straight to the channel; EndSaveSta must receive the
        ''' IAsyncResult returned by this call, and it either yields the response or throws the
        ''' fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSaveSta(ByVal request As RobnoSnimiStaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM7.BeginSaveSta
            Return MyBase.Channel.BeginSaveSta(request, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSaveSta(ByVal result As System.IAsyncResult) As RobnoSnimiResponse Implements ICloudRM7.EndSaveSta
            Return MyBase.Channel.EndSaveSta(result)
        End Function
        
        ''' <summary>
        ''' SaveStaAsync packs the request as the only element of inValues, so element zero is
        ''' always the RobnoSnimiStaRequest.
        ''' </summary>
        Private Function OnBeginSaveSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim request As RobnoSnimiStaRequest = CType(inValues(0),RobnoSnimiStaRequest)
            Return Me.BeginSaveSta(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The response is wrapped in a one-element array; InvokeAsync hands this array on as
        ''' e.Results, which SaveStaCompletedEventArgs reads.
        ''' </summary>
        Private Function OnEndSaveSta(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As RobnoSnimiResponse = Me.EndSaveSta(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' InvokeAsync posts this handler to the synchronization context captured when SaveStaAsync
        ''' was called, so on a UI thread the event fires on that thread. Checking the event's
        ''' backing field first avoids building event args when nobody listens; a failed call
        ''' arrives here with e.Error set rather than as a thrown exception.
        ''' </summary>
        Private Sub OnSaveStaCompleted(ByVal state As Object)
            If (Not (Me.SaveStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM7.ICloudRM7).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM7.ICloudRM7).InvokeAsyncCompletedEventArgs)
                RaiseEvent SaveStaCompleted(Me, New SaveStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub SaveStaAsync(ByVal request As RobnoSnimiStaRequest)
            Me.SaveStaAsync(request, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is not sent to the service; it comes back unchanged as UserState on the event,
        ''' letting a caller tell apart several concurrent calls.
        ''' </summary>
        Public Overloads Sub SaveStaAsync(ByVal request As RobnoSnimiStaRequest, ByVal userState As Object)
            If (Me.onBeginSaveStaDelegate Is Nothing) Then
                Me.onBeginSaveStaDelegate = AddressOf Me.OnBeginSaveSta
            End If
            If (Me.onEndSaveStaDelegate Is Nothing) Then
                Me.onEndSaveStaDelegate = AddressOf Me.OnEndSaveSta
            End If
            If (Me.onSaveStaCompletedDelegate Is Nothing) Then
                Me.onSaveStaCompletedDelegate = AddressOf Me.OnSaveStaCompleted
            End If
            ' The request travels in a new object array to the begin adapter, and the three cached
            ' delegates define the begin, end and completion steps.
            MyBase.InvokeAsync(Me.onBeginSaveStaDelegate, New Object() {request}, Me.onEndSaveStaDelegate, Me.onSaveStaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking counterpart for RadniNalozi_OsvjeziNCMaterijala; it shares the
        ''' RobnoSnimiResponse result type with SaveSta.
        ''' </summary>
        Public Function RadniNalozi_OsvjeziNCMaterijala(ByVal request As RNRequest) As RobnoSnimiResponse Implements ICloudRM7.RadniNalozi_OsvjeziNCMaterijala
            Return MyBase.Channel.RadniNalozi_OsvjeziNCMaterijala(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRadniNalozi_OsvjeziNCMaterijala(ByVal request As RNRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM7.BeginRadniNalozi_OsvjeziNCMaterijala
            Return MyBase.Channel.BeginRadniNalozi_OsvjeziNCMaterijala(request, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRadniNalozi_OsvjeziNCMaterijala(ByVal result As System.IAsyncResult) As RobnoSnimiResponse Implements ICloudRM7.EndRadniNalozi_OsvjeziNCMaterijala
            Return MyBase.Channel.EndRadniNalozi_OsvjeziNCMaterijala(result)
        End Function
        
        ''' <summary>
        ''' Element zero is the RNRequest packed by RadniNalozi_OsvjeziNCMaterijalaAsync.
        ''' </summary>
        Private Function OnBeginRadniNalozi_OsvjeziNCMaterijala(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim request As RNRequest = CType(inValues(0),RNRequest)
            Return Me.BeginRadniNalozi_OsvjeziNCMaterijala(request, callback, asyncState)
        End Function
        
        Private Function OnEndRadniNalozi_OsvjeziNCMaterijala(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As RobnoSnimiResponse = Me.EndRadniNalozi_OsvjeziNCMaterijala(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Same pattern as the SaveSta handler: it does nothing when no handler is attached,
        ''' otherwise it copies results, error, cancellation flag and user state into the typed
        ''' event args.
        ''' </summary>
        Private Sub OnRadniNalozi_OsvjeziNCMaterijalaCompleted(ByVal state As Object)
            If (Not (Me.RadniNalozi_OsvjeziNCMaterijalaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM7.ICloudRM7).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM7.ICloudRM7).InvokeAsyncCompletedEventArgs)
                RaiseEvent RadniNalozi_OsvjeziNCMaterijalaCompleted(Me, New RadniNalozi_OsvjeziNCMaterijalaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub RadniNalozi_OsvjeziNCMaterijalaAsync(ByVal request As RNRequest)
            Me.RadniNalozi_OsvjeziNCMaterijalaAsync(request, Nothing)
        End Sub
        
        ''' <summary>
        ''' Fills the three delegate fields on first call only, then starts the call through
        ''' InvokeAsync; completion is reported solely through
        ''' RadniNalozi_OsvjeziNCMaterijalaCompleted.
        ''' </summary>
        Public Overloads Sub RadniNalozi_OsvjeziNCMaterijalaAsync(ByVal request As RNRequest, ByVal userState As Object)
            If (Me.onBeginRadniNalozi_OsvjeziNCMaterijalaDelegate Is Nothing) Then
                Me.onBeginRadniNalozi_OsvjeziNCMaterijalaDelegate = AddressOf Me.OnBeginRadniNalozi_OsvjeziNCMaterijala
            End If
            If (Me.onEndRadniNalozi_OsvjeziNCMaterijalaDelegate Is Nothing) Then
                Me.onEndRadniNalozi_OsvjeziNCMaterijalaDelegate = AddressOf Me.OnEndRadniNalozi_OsvjeziNCMaterijala
            End If
            If (Me.onRadniNalozi_OsvjeziNCMaterijalaCompletedDelegate Is Nothing) Then
                Me.onRadniNalozi_OsvjeziNCMaterijalaCompletedDelegate = AddressOf Me.OnRadniNalozi_OsvjeziNCMaterijalaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginRadniNalozi_OsvjeziNCMaterijalaDelegate, New Object() {request}, Me.onEndRadniNalozi_OsvjeziNCMaterijalaDelegate, Me.onRadniNalozi_OsvjeziNCMaterijalaCompletedDelegate, userState)
        End Sub
        
    End Class
    
End Namespace
