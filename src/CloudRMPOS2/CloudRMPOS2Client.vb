' Client that callers create and no file declared, written in the generated shape of the sibling CloudRMPOS proxy.
Option Strict Off
Option Explicit On


Namespace CloudRMPOS2
    
    ''' <summary>
    ''' Client for ICloudRMPOS2. Each operation comes in three forms that share one channel: a
    ''' blocking call, a Begin/End pair, and an Async method that runs that pair through
    ''' ClientBase.InvokeAsync and reports through a Completed event.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudRMPOS2Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMPOS2.ICloudRMPOS2)
        Implements LineWin.CloudRMPOS2.ICloudRMPOS2
        
        ''' <summary>
        ''' These fields hold the delegates handed to InvokeAsync, three per operation: a begin
        ''' adapter, an end adapter and a completion callback. Each stays Nothing until the first
        ''' matching Async call creates it, and later calls reuse it.
        ''' </summary>
        Private onBeginSaveZagDelegate As BeginOperationDelegate
        
        Private onEndSaveZagDelegate As EndOperationDelegate
        
        Private onSaveZagCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSnimiTotalizatoreDelegate As BeginOperationDelegate
        
        Private onEndSnimiTotalizatoreDelegate As EndOperationDelegate
        
        Private onSnimiTotalizatoreCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginOznaciPredracunIzPOSaDelegate As BeginOperationDelegate
        
        Private onEndOznaciPredracunIzPOSaDelegate As EndOperationDelegate
        
        Private onOznaciPredracunIzPOSaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPOS_VauceriDajStatusDelegate As BeginOperationDelegate
        
        Private onEndPOS_VauceriDajStatusDelegate As EndOperationDelegate
        
        Private onPOS_VauceriDajStatusCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPOS_ProvjeraRacuna_KrajSmjeneDelegate As BeginOperationDelegate
        
        Private onEndPOS_ProvjeraRacuna_KrajSmjeneDelegate As EndOperationDelegate
        
        Private onPOS_ProvjeraRacuna_KrajSmjeneCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Reads binding and address from the application configuration. ClientBase throws when the
        ''' configuration has no endpoint for ICloudRMPOS2, or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the configured endpoint element whose name matches endpointConfigurationName.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configuration but replaces its address with remoteAddress, which is
        ''' parsed as a URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file, because the caller supplies both the binding and the
        ''' address in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Raised from OnSaveZagCompleted when SaveZagAsync finishes, whether the call succeeded,
        ''' failed or was cancelled. Handlers check e.Error before reading the result.
        ''' </summary>
        Public Event SaveZagCompleted As System.EventHandler(Of SaveZagCompletedEventArgs)
        
        ''' <summary>
        ''' SnimiTotalizatore and OznaciPredracunIzPOSa return nothing, so their events use plain
        ''' AsyncCompletedEventArgs with only error, cancellation and user state.
        ''' </summary>
        Public Event SnimiTotalizatoreCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event OznaciPredracunIzPOSaCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event POS_VauceriDajStatusCompleted As System.EventHandler(Of POS_VauceriDajStatusCompletedEventArgs)
        
        Public Event POS_ProvjeraRacuna_KrajSmjeneCompleted As System.EventHandler(Of POS_ProvjeraRacuna_KrajSmjeneCompletedEventArgs)
        
        ''' <summary>
        ''' Blocking call. The thread waits on the channel until the reply arrives or the binding
        ''' timeout passes, and a service fault or communication error is thrown here.
        ''' </summary>
        Public Function SaveZag(ByVal request As LineWin.CloudRMPOS2.RobnoSnimiZagSta) As LineWin.CloudRMPOS2.RobnoSnimiResponse Implements LineWin.CloudRMPOS2.ICloudRMPOS2.SaveZag
            Return MyBase.Channel.SaveZag(request)
        End Function
        
        ''' <summary>
        ''' Starts the call without waiting. The callback may run on another thread when the reply
        ''' arrives, and asyncState comes back as IAsyncResult.AsyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSaveZag(ByVal request As LineWin.CloudRMPOS2.RobnoSnimiZagSta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMPOS2.ICloudRMPOS2.BeginSaveZag
            Return MyBase.Channel.BeginSaveZag(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult from BeginSaveZag on this same client. It waits if the call is
        ''' still running and rethrows the operation's error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSaveZag(ByVal result As System.IAsyncResult) As LineWin.CloudRMPOS2.RobnoSnimiResponse Implements LineWin.CloudRMPOS2.ICloudRMPOS2.EndSaveZag
            Return MyBase.Channel.EndSaveZag(result)
        End Function
        
        ''' <summary>
        ''' Begin adapter for InvokeAsync. inValues is the one-element array built in SaveZagAsync,
        ''' so index 0 holds the request; an element of another type throws InvalidCastException.
        ''' </summary>
        Private Function OnBeginSaveZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim request As LineWin.CloudRMPOS2.RobnoSnimiZagSta = CType(inValues(0),LineWin.CloudRMPOS2.RobnoSnimiZagSta)
            Return Me.BeginSaveZag(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the response as the only element of the results array. The array becomes
        ''' e.Results, so the response sits at index 0 of what SaveZagCompletedEventArgs receives.
        ''' </summary>
        Private Function OnEndSaveZag(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As LineWin.CloudRMPOS2.RobnoSnimiResponse = Me.EndSaveZag(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' InvokeAsync runs this through the synchronization context that was current when
        ''' SaveZagAsync was called. A call started on a UI thread therefore completes on that
        ''' thread.
        ''' </summary>
        Private Sub OnSaveZagCompleted(ByVal state As Object)
            ' SaveZagCompletedEvent is the backing field Visual Basic generates for the event. It
            ' is Nothing while nobody is subscribed, and then the result and any error are
            ' dropped.
            If (Not (Me.SaveZagCompletedEvent) Is Nothing) Then
                ' An exception from the channel or from OnEndSaveZag arrives here in e.Error
                ' instead of being thrown to the caller of SaveZagAsync.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMPOS2.ICloudRMPOS2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMPOS2.ICloudRMPOS2).InvokeAsyncCompletedEventArgs)
                RaiseEvent SaveZagCompleted(Me, New SaveZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so handlers see e.UserState as Nothing and cannot tell
        ''' overlapping calls apart.
        ''' </summary>
        Public Overloads Sub SaveZagAsync(ByVal request As LineWin.CloudRMPOS2.RobnoSnimiZagSta)
            Me.SaveZagAsync(request, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once. The request goes out through InvokeAsync, and the outcome arrives only
        ''' through the SaveZagCompleted event.
        ''' </summary>
        Public Overloads Sub SaveZagAsync(ByVal request As LineWin.CloudRMPOS2.RobnoSnimiZagSta, ByVal userState As Object)
            If (Me.onBeginSaveZagDelegate Is Nothing) Then
                Me.onBeginSaveZagDelegate = AddressOf Me.OnBeginSaveZag
            End If
            If (Me.onEndSaveZagDelegate Is Nothing) Then
                Me.onEndSaveZagDelegate = AddressOf Me.OnEndSaveZag
            End If
            If (Me.onSaveZagCompletedDelegate Is Nothing) Then
                Me.onSaveZagCompletedDelegate = AddressOf Me.OnSaveZagCompleted
            End If
            ' The arguments go in this order: begin adapter, argument array, end adapter,
            ' completion callback, user state. The array holds only the request, matching the
            ' index 0 read in OnBeginSaveZag.
            MyBase.InvokeAsync(Me.onBeginSaveZagDelegate, New Object() {request}, Me.onEndSaveZagDelegate, Me.onSaveZagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns nothing, but it still blocks on the channel and throws any error the channel
        ''' reports.
        ''' </summary>
        Public Sub SnimiTotalizatore(ByVal request As LineWin.CloudRMPOS2.TotaliReq) Implements LineWin.CloudRMPOS2.ICloudRMPOS2.SnimiTotalizatore
            MyBase.Channel.SnimiTotalizatore(request)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimiTotalizatore(ByVal request As LineWin.CloudRMPOS2.TotaliReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMPOS2.ICloudRMPOS2.BeginSnimiTotalizatore
            Return MyBase.Channel.BeginSnimiTotalizatore(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns nothing, yet it must still be called, because it completes the operation on the
        ''' channel and rethrows the operation's error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndSnimiTotalizatore(ByVal result As System.IAsyncResult) Implements LineWin.CloudRMPOS2.ICloudRMPOS2.EndSnimiTotalizatore
            MyBase.Channel.EndSnimiTotalizatore(result)
        End Sub
        
        ''' <summary>
        ''' Reads the request from index 0, the only element SnimiTotalizatoreAsync puts in the
        ''' array.
        ''' </summary>
        Private Function OnBeginSnimiTotalizatore(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim request As LineWin.CloudRMPOS2.TotaliReq = CType(inValues(0),LineWin.CloudRMPOS2.TotaliReq)
            Return Me.BeginSnimiTotalizatore(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing instead of an array because the operation has no result, so e.Results is
        ''' Nothing for this operation.
        ''' </summary>
        Private Function OnEndSnimiTotalizatore(ByVal result As System.IAsyncResult) As Object()
            Me.EndSnimiTotalizatore(result)
            Return Nothing
        End Function
        
        Private Sub OnSnimiTotalizatoreCompleted(ByVal state As Object)
            If (Not (Me.SnimiTotalizatoreCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMPOS2.ICloudRMPOS2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMPOS2.ICloudRMPOS2).InvokeAsyncCompletedEventArgs)
                ' No result array is passed on; only e.Error, e.Cancelled and e.UserState reach
                ' the handler.
                RaiseEvent SnimiTotalizatoreCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub SnimiTotalizatoreAsync(ByVal request As LineWin.CloudRMPOS2.TotaliReq)
            Me.SnimiTotalizatoreAsync(request, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same InvokeAsync flow as SaveZagAsync, with this operation's three delegates cached on
        ''' first use.
        ''' </summary>
        Public Overloads Sub SnimiTotalizatoreAsync(ByVal request As LineWin.CloudRMPOS2.TotaliReq, ByVal userState As Object)
            If (Me.onBeginSnimiTotalizatoreDelegate Is Nothing) Then
                Me.onBeginSnimiTotalizatoreDelegate = AddressOf Me.OnBeginSnimiTotalizatore
            End If
            If (Me.onEndSnimiTotalizatoreDelegate Is Nothing) Then
                Me.onEndSnimiTotalizatoreDelegate = AddressOf Me.OnEndSnimiTotalizatore
            End If
            If (Me.onSnimiTotalizatoreCompletedDelegate Is Nothing) Then
                Me.onSnimiTotalizatoreCompletedDelegate = AddressOf Me.OnSnimiTotalizatoreCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSnimiTotalizatoreDelegate, New Object() {request}, Me.onEndSnimiTotalizatoreDelegate, Me.onSnimiTotalizatoreCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' The request parameter's type has the same name as the operation.
        ''' </summary>
        Public Sub OznaciPredracunIzPOSa(ByVal request As LineWin.CloudRMPOS2.OznaciPredracunIzPOSa) Implements LineWin.CloudRMPOS2.ICloudRMPOS2.OznaciPredracunIzPOSa
            MyBase.Channel.OznaciPredracunIzPOSa(request)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginOznaciPredracunIzPOSa(ByVal request As LineWin.CloudRMPOS2.OznaciPredracunIzPOSa, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMPOS2.ICloudRMPOS2.BeginOznaciPredracunIzPOSa
            Return MyBase.Channel.BeginOznaciPredracunIzPOSa(request, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndOznaciPredracunIzPOSa(ByVal result As System.IAsyncResult) Implements LineWin.CloudRMPOS2.ICloudRMPOS2.EndOznaciPredracunIzPOSa
            MyBase.Channel.EndOznaciPredracunIzPOSa(result)
        End Sub
        
        Private Function OnBeginOznaciPredracunIzPOSa(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim request As LineWin.CloudRMPOS2.OznaciPredracunIzPOSa = CType(inValues(0),LineWin.CloudRMPOS2.OznaciPredracunIzPOSa)
            Return Me.BeginOznaciPredracunIzPOSa(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Calls End to complete the operation and surface its error, then returns Nothing because
        ''' there is no result.
        ''' </summary>
        Private Function OnEndOznaciPredracunIzPOSa(ByVal result As System.IAsyncResult) As Object()
            Me.EndOznaciPredracunIzPOSa(result)
            Return Nothing
        End Function
        
        Private Sub OnOznaciPredracunIzPOSaCompleted(ByVal state As Object)
            If (Not (Me.OznaciPredracunIzPOSaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMPOS2.ICloudRMPOS2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMPOS2.ICloudRMPOS2).InvokeAsyncCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs: a handler learns whether the call succeeded,
                ' failed or was cancelled, but gets no result value.
                RaiseEvent OznaciPredracunIzPOSaCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub OznaciPredracunIzPOSaAsync(ByVal request As LineWin.CloudRMPOS2.OznaciPredracunIzPOSa)
            Me.OznaciPredracunIzPOSaAsync(request, Nothing)
        End Sub
        
        ''' <summary>
        ''' Only the request goes into the argument array, and OnBeginOznaciPredracunIzPOSa reads it
        ''' back from index 0.
        ''' </summary>
        Public Overloads Sub OznaciPredracunIzPOSaAsync(ByVal request As LineWin.CloudRMPOS2.OznaciPredracunIzPOSa, ByVal userState As Object)
            If (Me.onBeginOznaciPredracunIzPOSaDelegate Is Nothing) Then
                Me.onBeginOznaciPredracunIzPOSaDelegate = AddressOf Me.OnBeginOznaciPredracunIzPOSa
            End If
            If (Me.onEndOznaciPredracunIzPOSaDelegate Is Nothing) Then
                Me.onEndOznaciPredracunIzPOSaDelegate = AddressOf Me.OnEndOznaciPredracunIzPOSa
            End If
            If (Me.onOznaciPredracunIzPOSaCompletedDelegate Is Nothing) Then
                Me.onOznaciPredracunIzPOSaCompletedDelegate = AddressOf Me.OnOznaciPredracunIzPOSaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginOznaciPredracunIzPOSaDelegate, New Object() {request}, Me.onEndOznaciPredracunIzPOSaDelegate, Me.onOznaciPredracunIzPOSaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns the VauceriRespon reply. Faults and communication errors are
        ''' thrown to the caller.
        ''' </summary>
        Public Function POS_VauceriDajStatus(ByVal request As LineWin.CloudRMPOS2.VauceriReq) As LineWin.CloudRMPOS2.VauceriRespon Implements LineWin.CloudRMPOS2.ICloudRMPOS2.POS_VauceriDajStatus
            Return MyBase.Channel.POS_VauceriDajStatus(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPOS_VauceriDajStatus(ByVal request As LineWin.CloudRMPOS2.VauceriReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMPOS2.ICloudRMPOS2.BeginPOS_VauceriDajStatus
            Return MyBase.Channel.BeginPOS_VauceriDajStatus(request, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPOS_VauceriDajStatus(ByVal result As System.IAsyncResult) As LineWin.CloudRMPOS2.VauceriRespon Implements LineWin.CloudRMPOS2.ICloudRMPOS2.EndPOS_VauceriDajStatus
            Return MyBase.Channel.EndPOS_VauceriDajStatus(result)
        End Function
        
        Private Function OnBeginPOS_VauceriDajStatus(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Index 0 holds the request placed there by POS_VauceriDajStatusAsync.
            Dim request As LineWin.CloudRMPOS2.VauceriReq = CType(inValues(0),LineWin.CloudRMPOS2.VauceriReq)
            Return Me.BeginPOS_VauceriDajStatus(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The VauceriRespon reply goes at index 0, and that array is what
        ''' POS_VauceriDajStatusCompletedEventArgs is given.
        ''' </summary>
        Private Function OnEndPOS_VauceriDajStatus(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As LineWin.CloudRMPOS2.VauceriRespon = Me.EndPOS_VauceriDajStatus(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnPOS_VauceriDajStatusCompleted(ByVal state As Object)
            If (Not (Me.POS_VauceriDajStatusCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMPOS2.ICloudRMPOS2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMPOS2.ICloudRMPOS2).InvokeAsyncCompletedEventArgs)
                ' e.Results is the array from OnEndPOS_VauceriDajStatus. When the call failed,
                ' e.Error is set and that array was never produced.
                RaiseEvent POS_VauceriDajStatusCompleted(Me, New POS_VauceriDajStatusCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub POS_VauceriDajStatusAsync(ByVal request As LineWin.CloudRMPOS2.VauceriReq)
            Me.POS_VauceriDajStatusAsync(request, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on first use, then hands the one-element request array to
        ''' InvokeAsync.
        ''' </summary>
        Public Overloads Sub POS_VauceriDajStatusAsync(ByVal request As LineWin.CloudRMPOS2.VauceriReq, ByVal userState As Object)
            If (Me.onBeginPOS_VauceriDajStatusDelegate Is Nothing) Then
                Me.onBeginPOS_VauceriDajStatusDelegate = AddressOf Me.OnBeginPOS_VauceriDajStatus
            End If
            If (Me.onEndPOS_VauceriDajStatusDelegate Is Nothing) Then
                Me.onEndPOS_VauceriDajStatusDelegate = AddressOf Me.OnEndPOS_VauceriDajStatus
            End If
            If (Me.onPOS_VauceriDajStatusCompletedDelegate Is Nothing) Then
                Me.onPOS_VauceriDajStatusCompletedDelegate = AddressOf Me.OnPOS_VauceriDajStatusCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPOS_VauceriDajStatusDelegate, New Object() {request}, Me.onEndPOS_VauceriDajStatusDelegate, Me.onPOS_VauceriDajStatusCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns RacuniResp. A fault or timeout is thrown here.
        ''' </summary>
        Public Function POS_ProvjeraRacuna_KrajSmjene(ByVal request As LineWin.CloudRMPOS2.RacuniReq) As LineWin.CloudRMPOS2.RacuniResp Implements LineWin.CloudRMPOS2.ICloudRMPOS2.POS_ProvjeraRacuna_KrajSmjene
            Return MyBase.Channel.POS_ProvjeraRacuna_KrajSmjene(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPOS_ProvjeraRacuna_KrajSmjene(ByVal request As LineWin.CloudRMPOS2.RacuniReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMPOS2.ICloudRMPOS2.BeginPOS_ProvjeraRacuna_KrajSmjene
            Return MyBase.Channel.BeginPOS_ProvjeraRacuna_KrajSmjene(request, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPOS_ProvjeraRacuna_KrajSmjene(ByVal result As System.IAsyncResult) As LineWin.CloudRMPOS2.RacuniResp Implements LineWin.CloudRMPOS2.ICloudRMPOS2.EndPOS_ProvjeraRacuna_KrajSmjene
            Return MyBase.Channel.EndPOS_ProvjeraRacuna_KrajSmjene(result)
        End Function
        
        Private Function OnBeginPOS_ProvjeraRacuna_KrajSmjene(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Index 0 holds the request placed there by POS_ProvjeraRacuna_KrajSmjeneAsync.
            Dim request As LineWin.CloudRMPOS2.RacuniReq = CType(inValues(0),LineWin.CloudRMPOS2.RacuniReq)
            Return Me.BeginPOS_ProvjeraRacuna_KrajSmjene(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Index 0 of the returned array holds the RacuniResp, and
        ''' POS_ProvjeraRacuna_KrajSmjeneCompletedEventArgs receives that layout.
        ''' </summary>
        Private Function OnEndPOS_ProvjeraRacuna_KrajSmjene(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As LineWin.CloudRMPOS2.RacuniResp = Me.EndPOS_ProvjeraRacuna_KrajSmjene(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnPOS_ProvjeraRacuna_KrajSmjeneCompleted(ByVal state As Object)
            ' With no subscriber the completion, including any error in e.Error, is discarded.
            If (Not (Me.POS_ProvjeraRacuna_KrajSmjeneCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMPOS2.ICloudRMPOS2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMPOS2.ICloudRMPOS2).InvokeAsyncCompletedEventArgs)
                RaiseEvent POS_ProvjeraRacuna_KrajSmjeneCompleted(Me, New POS_ProvjeraRacuna_KrajSmjeneCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub POS_ProvjeraRacuna_KrajSmjeneAsync(ByVal request As LineWin.CloudRMPOS2.RacuniReq)
            Me.POS_ProvjeraRacuna_KrajSmjeneAsync(request, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once. The result arrives through POS_ProvjeraRacuna_KrajSmjeneCompleted,
        ''' raised on the synchronization context current at this call.
        ''' </summary>
        Public Overloads Sub POS_ProvjeraRacuna_KrajSmjeneAsync(ByVal request As LineWin.CloudRMPOS2.RacuniReq, ByVal userState As Object)
            If (Me.onBeginPOS_ProvjeraRacuna_KrajSmjeneDelegate Is Nothing) Then
                Me.onBeginPOS_ProvjeraRacuna_KrajSmjeneDelegate = AddressOf Me.OnBeginPOS_ProvjeraRacuna_KrajSmjene
            End If
            If (Me.onEndPOS_ProvjeraRacuna_KrajSmjeneDelegate Is Nothing) Then
                Me.onEndPOS_ProvjeraRacuna_KrajSmjeneDelegate = AddressOf Me.OnEndPOS_ProvjeraRacuna_KrajSmjene
            End If
            If (Me.onPOS_ProvjeraRacuna_KrajSmjeneCompletedDelegate Is Nothing) Then
                Me.onPOS_ProvjeraRacuna_KrajSmjeneCompletedDelegate = AddressOf Me.OnPOS_ProvjeraRacuna_KrajSmjeneCompleted
            End If
            ' The argument array carries only the request, matching the index 0 read in
            ' OnBeginPOS_ProvjeraRacuna_KrajSmjene.
            MyBase.InvokeAsync(Me.onBeginPOS_ProvjeraRacuna_KrajSmjeneDelegate, New Object() {request}, Me.onEndPOS_ProvjeraRacuna_KrajSmjeneDelegate, Me.onPOS_ProvjeraRacuna_KrajSmjeneCompletedDelegate, userState)
        End Sub
        
    End Class
    
End Namespace
