' Wraps a WCF channel for the ICloudRMPOS contract and exposes each of its two operations in three
' ways: a blocking call, a Begin/End pair, and an event-based Async method. The event-based path
' gives ClientBase.InvokeAsync three delegates that run in order. The OnBegin helper unpacks the
' request from an object array and starts the Begin call. The OnEnd helper finishes the call and
' packs any return value into an array. The OnCompleted helper turns that array into the public
' Completed event. These delegates are kept in private fields, created on the first Async call and
' reused after that.
Namespace CloudRMPOS
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudRMPOSClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMPOS.ICloudRMPOS)
        Implements LineWin.CloudRMPOS.ICloudRMPOS
        
        ''' <summary>
        ''' Cached delegates for the event-based SaveZag path. They stay Nothing until the first
        ''' SaveZagAsync call fills them, and later calls reuse them instead of building new ones.
        ''' </summary>
        Private onBeginSaveZagDelegate As BeginOperationDelegate
        
        Private onEndSaveZagDelegate As EndOperationDelegate
        
        Private onSaveZagCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPOS_ZaPumpePresjekBezZakljucenjaDelegate As BeginOperationDelegate
        
        Private onEndPOS_ZaPumpePresjekBezZakljucenjaDelegate As EndOperationDelegate
        
        Private onPOS_ZaPumpePresjekBezZakljucenjaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' With no arguments, ClientBase looks up the endpoint for this contract in the application
        ''' configuration. The other overloads name a configuration entry, override its address, or
        ''' supply a binding and address directly.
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
        ''' Raised once when each SaveZagAsync call ends. A failure or cancellation arrives in the
        ''' Error and Cancelled properties of the args and is not thrown.
        ''' </summary>
        Public Event SaveZagCompleted As System.EventHandler(Of SaveZagCompletedEventArgs)
        
        Public Event POS_ZaPumpePresjekBezZakljucenjaCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Function SaveZag(ByVal request As LineWin.CloudRMPOS.RobnoSnimiZagSta) As LineWin.CloudRMPOS.RobnoSnimiResponse Implements LineWin.CloudRMPOS.ICloudRMPOS.SaveZag
            ' Blocks the calling thread until the service replies. A fault from the service
            ' surfaces here as an exception.
            Return MyBase.Channel.SaveZag(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSaveZag(ByVal request As LineWin.CloudRMPOS.RobnoSnimiZagSta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMPOS.ICloudRMPOS.BeginSaveZag
            ' Starts the call without blocking. The returned IAsyncResult must later go to
            ' EndSaveZag, which is where the response or any fault is obtained.
            Return MyBase.Channel.BeginSaveZag(request, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSaveZag(ByVal result As System.IAsyncResult) As LineWin.CloudRMPOS.RobnoSnimiResponse Implements LineWin.CloudRMPOS.ICloudRMPOS.EndSaveZag
            Return MyBase.Channel.EndSaveZag(result)
        End Function
        
        Private Function OnBeginSaveZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' inValues is the array built in SaveZagAsync, so it holds the single request at index
            ' 0.
            Dim request As LineWin.CloudRMPOS.RobnoSnimiZagSta = CType(inValues(0),LineWin.CloudRMPOS.RobnoSnimiZagSta)
            Return Me.BeginSaveZag(request, callback, asyncState)
        End Function
        
        Private Function OnEndSaveZag(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As LineWin.CloudRMPOS.RobnoSnimiResponse = Me.EndSaveZag(result)
            ' InvokeAsync expects results as an object array. Wrapping the one response here is
            ' what OnSaveZagCompleted later receives as e.Results.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnSaveZagCompleted(ByVal state As Object)
            ' SaveZagCompletedEvent is the hidden backing field of the SaveZagCompleted event.
            ' With no subscribers, the result and any error it carries are dropped without notice.
            If (Not (Me.SaveZagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMPOS.ICloudRMPOS).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMPOS.ICloudRMPOS).InvokeAsyncCompletedEventArgs)
                RaiseEvent SaveZagCompleted(Me, New SaveZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub SaveZagAsync(ByVal request As LineWin.CloudRMPOS.RobnoSnimiZagSta)
            ' Passes Nothing as userState, so handlers cannot use the state to tell apart
            ' overlapping calls made through this overload.
            Me.SaveZagAsync(request, Nothing)
        End Sub
        
        Public Overloads Sub SaveZagAsync(ByVal request As LineWin.CloudRMPOS.RobnoSnimiZagSta, ByVal userState As Object)
            ' Each check fills its cache slot only once. If two threads race here, both assign
            ' equivalent delegates, so the second write changes nothing.
            If (Me.onBeginSaveZagDelegate Is Nothing) Then
                Me.onBeginSaveZagDelegate = AddressOf Me.OnBeginSaveZag
            End If
            If (Me.onEndSaveZagDelegate Is Nothing) Then
                Me.onEndSaveZagDelegate = AddressOf Me.OnEndSaveZag
            End If
            If (Me.onSaveZagCompletedDelegate Is Nothing) Then
                Me.onSaveZagCompletedDelegate = AddressOf Me.OnSaveZagCompleted
            End If
            ' InvokeAsync runs the Begin delegate now. When the call ends, it runs the End
            ' delegate and then the completed delegate. ClientBase posts that last step through
            ' the synchronization context captured at this call, so a UI caller receives the event
            ' on its UI thread.
            MyBase.InvokeAsync(Me.onBeginSaveZagDelegate, New Object() {request}, Me.onEndSaveZagDelegate, Me.onSaveZagCompletedDelegate, userState)
        End Sub
        
        Public Sub POS_ZaPumpePresjekBezZakljucenja(ByVal request As LineWin.CloudRMPOS.POS_ZaPumpePresjekBezZakljucenja) Implements LineWin.CloudRMPOS.ICloudRMPOS.POS_ZaPumpePresjekBezZakljucenja
            ' The operation returns no value, so this only forwards the request. A fault still
            ' surfaces as an exception from the channel.
            MyBase.Channel.POS_ZaPumpePresjekBezZakljucenja(request)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPOS_ZaPumpePresjekBezZakljucenja(ByVal request As LineWin.CloudRMPOS.POS_ZaPumpePresjekBezZakljucenja, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMPOS.ICloudRMPOS.BeginPOS_ZaPumpePresjekBezZakljucenja
            Return MyBase.Channel.BeginPOS_ZaPumpePresjekBezZakljucenja(request, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndPOS_ZaPumpePresjekBezZakljucenja(ByVal result As System.IAsyncResult) Implements LineWin.CloudRMPOS.ICloudRMPOS.EndPOS_ZaPumpePresjekBezZakljucenja
            MyBase.Channel.EndPOS_ZaPumpePresjekBezZakljucenja(result)
        End Sub
        
        Private Function OnBeginPOS_ZaPumpePresjekBezZakljucenja(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim request As LineWin.CloudRMPOS.POS_ZaPumpePresjekBezZakljucenja = CType(inValues(0),LineWin.CloudRMPOS.POS_ZaPumpePresjekBezZakljucenja)
            Return Me.BeginPOS_ZaPumpePresjekBezZakljucenja(request, callback, asyncState)
        End Function
        
        Private Function OnEndPOS_ZaPumpePresjekBezZakljucenja(ByVal result As System.IAsyncResult) As Object()
            Me.EndPOS_ZaPumpePresjekBezZakljucenja(result)
            ' There is no response to pass on, so Nothing is returned and the completed handler
            ' has no results to read.
            Return Nothing
        End Function
        
        Private Sub OnPOS_ZaPumpePresjekBezZakljucenjaCompleted(ByVal state As Object)
            If (Not (Me.POS_ZaPumpePresjekBezZakljucenjaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMPOS.ICloudRMPOS).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMPOS.ICloudRMPOS).InvokeAsyncCompletedEventArgs)
                ' Uses the plain AsyncCompletedEventArgs because there is no result. Handlers
                ' should check Error, because a failed call is reported here and not thrown.
                RaiseEvent POS_ZaPumpePresjekBezZakljucenjaCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub POS_ZaPumpePresjekBezZakljucenjaAsync(ByVal request As LineWin.CloudRMPOS.POS_ZaPumpePresjekBezZakljucenja)
            Me.POS_ZaPumpePresjekBezZakljucenjaAsync(request, Nothing)
        End Sub
        
        Public Overloads Sub POS_ZaPumpePresjekBezZakljucenjaAsync(ByVal request As LineWin.CloudRMPOS.POS_ZaPumpePresjekBezZakljucenja, ByVal userState As Object)
            If (Me.onBeginPOS_ZaPumpePresjekBezZakljucenjaDelegate Is Nothing) Then
                Me.onBeginPOS_ZaPumpePresjekBezZakljucenjaDelegate = AddressOf Me.OnBeginPOS_ZaPumpePresjekBezZakljucenja
            End If
            If (Me.onEndPOS_ZaPumpePresjekBezZakljucenjaDelegate Is Nothing) Then
                Me.onEndPOS_ZaPumpePresjekBezZakljucenjaDelegate = AddressOf Me.OnEndPOS_ZaPumpePresjekBezZakljucenja
            End If
            If (Me.onPOS_ZaPumpePresjekBezZakljucenjaCompletedDelegate Is Nothing) Then
                Me.onPOS_ZaPumpePresjekBezZakljucenjaCompletedDelegate = AddressOf Me.OnPOS_ZaPumpePresjekBezZakljucenjaCompleted
            End If
            ' Same flow as SaveZagAsync: the request goes in as a one-element array, and
            ' OnBeginPOS_ZaPumpePresjekBezZakljucenja unpacks it from index 0.
            MyBase.InvokeAsync(Me.onBeginPOS_ZaPumpePresjekBezZakljucenjaDelegate, New Object() {request}, Me.onEndPOS_ZaPumpePresjekBezZakljucenjaDelegate, Me.onPOS_ZaPumpePresjekBezZakljucenjaCompletedDelegate, userState)
        End Sub
    End Class
End Namespace
