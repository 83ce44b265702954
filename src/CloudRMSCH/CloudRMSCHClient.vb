' Wraps the remote ICloudRMSCH contract in a client class whose seven operations (SaveZag,
' SaveSta, DeleteSchZag, DeleteSchSta, NapraviFakturaTemplate, SaveRevZag, SaveRevSta) are each
' offered in three forms: a blocking call, a Begin/End pair, and an Async method that reports back
' through a Completed event. The blocking and Begin/End forms forward straight to the base class's
' Channel, so every form on one instance shares the same underlying channel. For each Async
' method, the base InvokeAsync receives a begin adapter, an end adapter and a completion callback.
' The begin adapter unpacks the request from an object array, and the end adapter packs the
' response back into one. The completion callback turns the base completion arguments into the
' operation's typed event arguments, and the three delegates are cached per operation in private
' fields.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel

Namespace CloudRMSCH
    
    ''' <summary>
    ''' Client proxy for ICloudRMSCH that both inherits ClientBase, which owns the channel and the
    ''' async plumbing, and implements the contract itself, so callers can use it wherever an
    ''' ICloudRMSCH is expected. Once the shared channel faults, later calls on the same instance
    ''' keep failing, and a new instance is needed.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudRMSCHClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMSCH.ICloudRMSCH)
        Implements LineWin.CloudRMSCH.ICloudRMSCH
        
        ''' <summary>
        ''' Begin adapter for SaveZagAsync, created the first time that method runs and reused
        ''' afterwards. It and the next two fields form the trio that InvokeAsync needs; every other
        ''' operation keeps an identical trio.
        ''' </summary>
        Private onBeginSaveZagDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End adapter for SaveZagAsync. It wraps EndSaveZag so that InvokeAsync receives the
        ''' response as an object array.
        ''' </summary>
        Private onEndSaveZagDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion callback for SaveZagAsync. InvokeAsync posts it through the AsyncOperation it
        ''' creates, so it runs in the synchronization context that was current when SaveZagAsync
        ''' was called, for example the UI thread of a form.
        ''' </summary>
        Private onSaveZagCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SaveSta trio, begin adapter. It is filled lazily by SaveStaAsync, in the same way as the
        ''' SaveZag fields.
        ''' </summary>
        Private onBeginSaveStaDelegate As BeginOperationDelegate
        
        Private onEndSaveStaDelegate As EndOperationDelegate
        
        Private onSaveStaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DeleteSchZag trio. It is filled lazily by DeleteSchZagAsync and is used only by that
        ''' method.
        ''' </summary>
        Private onBeginDeleteSchZagDelegate As BeginOperationDelegate
        
        Private onEndDeleteSchZagDelegate As EndOperationDelegate
        
        Private onDeleteSchZagCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DeleteSchSta trio. It is filled lazily by DeleteSchStaAsync.
        ''' </summary>
        Private onBeginDeleteSchStaDelegate As BeginOperationDelegate
        
        Private onEndDeleteSchStaDelegate As EndOperationDelegate
        
        Private onDeleteSchStaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' NapraviFakturaTemplate trio. It is filled lazily by NapraviFakturaTemplateAsync.
        ''' </summary>
        Private onBeginNapraviFakturaTemplateDelegate As BeginOperationDelegate
        
        Private onEndNapraviFakturaTemplateDelegate As EndOperationDelegate
        
        Private onNapraviFakturaTemplateCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SaveRevZag trio. It is filled lazily by SaveRevZagAsync.
        ''' </summary>
        Private onBeginSaveRevZagDelegate As BeginOperationDelegate
        
        Private onEndSaveRevZagDelegate As EndOperationDelegate
        
        Private onSaveRevZagCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SaveRevSta trio. It is filled lazily by SaveRevStaAsync.
        ''' </summary>
        Private onBeginSaveRevStaDelegate As BeginOperationDelegate
        
        Private onEndSaveRevStaDelegate As EndOperationDelegate
        
        Private onSaveRevStaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Takes the endpoint for ICloudRMSCH from the application configuration. ClientBase throws
        ''' if the configuration has no endpoint for this contract, or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the configuration endpoint element whose name matches endpointConfigurationName.
        ''' This is needed when several endpoints exist for the contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the binding settings of the named configuration endpoint but sends calls to
        ''' remoteAddress instead of the configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the target is given as an EndpointAddress, which can
        ''' also carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client from code alone, so no configuration file entry is read.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Raised by OnSaveZagCompleted after SaveZagAsync finishes, whether it succeeded, failed
        ''' or was cancelled. It is raised in the caller's captured synchronization context, and the
        ''' response, error and user state come from the base completion arguments.
        ''' </summary>
        Public Event SaveZagCompleted As System.EventHandler(Of SaveZagCompletedEventArgs)
        
        Public Event SaveStaCompleted As System.EventHandler(Of SaveStaCompletedEventArgs)
        
        Public Event DeleteSchZagCompleted As System.EventHandler(Of DeleteSchZagCompletedEventArgs)
        
        Public Event DeleteSchStaCompleted As System.EventHandler(Of DeleteSchStaCompletedEventArgs)
        
        Public Event NapraviFakturaTemplateCompleted As System.EventHandler(Of NapraviFakturaTemplateCompletedEventArgs)
        
        Public Event SaveRevZagCompleted As System.EventHandler(Of SaveRevZagCompletedEventArgs)
        
        Public Event SaveRevStaCompleted As System.EventHandler(Of SaveRevStaCompletedEventArgs)
        
        ''' <summary>
        ''' Blocking call. It returns only after the service replies, and any communication failure
        ''' or service fault surfaces as an exception here.
        ''' </summary>
        Public Function SaveZag(ByVal request As SCHSnimiZagRequest) As SCHSnimiResponse Implements ICloudRMSCH.SaveZag
            Return MyBase.Channel.SaveZag(request)
        End Function
        
        ''' <summary>
        ''' Starts SaveZag without blocking. The callback fires when the reply is ready, and the
        ''' caller must then pass the same IAsyncResult to EndSaveZag.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSaveZag(ByVal request As SCHSnimiZagRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRMSCH.BeginSaveZag
            Return MyBase.Channel.BeginSaveZag(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginSaveZag and returns its response. Exceptions from the
        ''' call are rethrown here rather than in BeginSaveZag.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSaveZag(ByVal result As System.IAsyncResult) As SCHSnimiResponse Implements ICloudRMSCH.EndSaveZag
            Return MyBase.Channel.EndSaveZag(result)
        End Function
        
        ''' <summary>
        ''' Adapter with the signature InvokeAsync expects. inValues is the one-element array built
        ''' in SaveZagAsync, so index 0 holds the request, and the cast fails only if that array is
        ''' built differently.
        ''' </summary>
        Private Function OnBeginSaveZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim request As SCHSnimiZagRequest = CType(inValues(0),SCHSnimiZagRequest)
            Return Me.BeginSaveZag(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Called by InvokeAsync when the begin call completes. If EndSaveZag throws, InvokeAsync
        ''' catches the exception and reports it through the completion arguments' Error, leaving
        ''' Results empty, so it is never thrown to the caller.
        ''' </summary>
        Private Function OnEndSaveZag(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As SCHSnimiResponse = Me.EndSaveZag(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Reads the event's hidden backing field, so the typed arguments are built only when a
        ''' handler is attached. Example: SaveZagAsync(req, token) leads here with Results(0)
        ''' holding the response and UserState equal to token.
        ''' </summary>
        Private Sub OnSaveZagCompleted(ByVal state As Object)
            If (Not (Me.SaveZagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMSCH.ICloudRMSCH).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMSCH.ICloudRMSCH).InvokeAsyncCompletedEventArgs)
                RaiseEvent SaveZagCompleted(Me, New SaveZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as user state. Handlers then cannot tell
        ''' concurrent SaveZag calls apart by UserState.
        ''' </summary>
        Public Overloads Sub SaveZagAsync(ByVal request As SCHSnimiZagRequest)
            Me.SaveZagAsync(request, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each delegate is created only on first use and then reused by later calls. InvokeAsync
        ''' then runs OnBeginSaveZag, OnEndSaveZag and OnSaveZagCompleted in that order, and
        ''' userState travels unchanged to the event arguments.
        ''' </summary>
        Public Overloads Sub SaveZagAsync(ByVal request As SCHSnimiZagRequest, ByVal userState As Object)
            If (Me.onBeginSaveZagDelegate Is Nothing) Then
                Me.onBeginSaveZagDelegate = AddressOf Me.OnBeginSaveZag
            End If
            If (Me.onEndSaveZagDelegate Is Nothing) Then
                Me.onEndSaveZagDelegate = AddressOf Me.OnEndSaveZag
            End If
            If (Me.onSaveZagCompletedDelegate Is Nothing) Then
                Me.onSaveZagCompletedDelegate = AddressOf Me.OnSaveZagCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSaveZagDelegate, New Object() {request}, Me.onEndSaveZagDelegate, Me.onSaveZagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking SaveSta call. It returns the same response type as SaveZag.
        ''' </summary>
        Public Function SaveSta(ByVal request As SCHSnimiStaRequest) As SCHSnimiResponse Implements ICloudRMSCH.SaveSta
            Return MyBase.Channel.SaveSta(request)
        End Function
        
        ''' <summary>
        ''' Starts SaveSta asynchronously. The caller must pair it with EndSaveSta on the returned
        ''' IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSaveSta(ByVal request As SCHSnimiStaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRMSCH.BeginSaveSta
            Return MyBase.Channel.BeginSaveSta(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes SaveSta. Failures of the remote call are thrown from here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSaveSta(ByVal result As System.IAsyncResult) As SCHSnimiResponse Implements ICloudRMSCH.EndSaveSta
            Return MyBase.Channel.EndSaveSta(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the single SaveSta request that SaveStaAsync placed at index 0.
        ''' </summary>
        Private Function OnBeginSaveSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim request As SCHSnimiStaRequest = CType(inValues(0),SCHSnimiStaRequest)
            Return Me.BeginSaveSta(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the SaveSta response as the single element of Results. A failure here goes to
        ''' Error instead.
        ''' </summary>
        Private Function OnEndSaveSta(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As SCHSnimiResponse = Me.EndSaveSta(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises SaveStaCompleted only when a handler is attached, copying Results, Error,
        ''' Cancelled and UserState into the typed arguments.
        ''' </summary>
        Private Sub OnSaveStaCompleted(ByVal state As Object)
            If (Not (Me.SaveStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMSCH.ICloudRMSCH).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMSCH.ICloudRMSCH).InvokeAsyncCompletedEventArgs)
                RaiseEvent SaveStaCompleted(Me, New SaveStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts SaveSta with no user state.
        ''' </summary>
        Public Overloads Sub SaveStaAsync(ByVal request As SCHSnimiStaRequest)
            Me.SaveStaAsync(request, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily caches the three SaveSta delegates, then hands them and the request, wrapped in
        ''' an array, to InvokeAsync. The method returns before the service replies.
        ''' </summary>
        Public Overloads Sub SaveStaAsync(ByVal request As SCHSnimiStaRequest, ByVal userState As Object)
            If (Me.onBeginSaveStaDelegate Is Nothing) Then
                Me.onBeginSaveStaDelegate = AddressOf Me.OnBeginSaveSta
            End If
            If (Me.onEndSaveStaDelegate Is Nothing) Then
                Me.onEndSaveStaDelegate = AddressOf Me.OnEndSaveSta
            End If
            If (Me.onSaveStaCompletedDelegate Is Nothing) Then
                Me.onSaveStaCompletedDelegate = AddressOf Me.OnSaveStaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSaveStaDelegate, New Object() {request}, Me.onEndSaveStaDelegate, Me.onSaveStaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking DeleteSchZag call. Its response type differs from the save operations' type.
        ''' </summary>
        Public Function DeleteSchZag(ByVal request As SCHBrisiZagReq) As SCHBrisanjeOdgovor Implements ICloudRMSCH.DeleteSchZag
            Return MyBase.Channel.DeleteSchZag(request)
        End Function
        
        ''' <summary>
        ''' Starts DeleteSchZag asynchronously. The caller completes it with EndDeleteSchZag.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDeleteSchZag(ByVal request As SCHBrisiZagReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRMSCH.BeginDeleteSchZag
            Return MyBase.Channel.BeginDeleteSchZag(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes DeleteSchZag and rethrows any failure of the remote call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDeleteSchZag(ByVal result As System.IAsyncResult) As SCHBrisanjeOdgovor Implements ICloudRMSCH.EndDeleteSchZag
            Return MyBase.Channel.EndDeleteSchZag(result)
        End Function
        
        ''' <summary>
        ''' Casts index 0 back to the DeleteSchZag request built by DeleteSchZagAsync.
        ''' </summary>
        Private Function OnBeginDeleteSchZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim request As SCHBrisiZagReq = CType(inValues(0),SCHBrisiZagReq)
            Return Me.BeginDeleteSchZag(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DeleteSchZag response as a one-element array, which becomes Results(0) in
        ''' the completion arguments.
        ''' </summary>
        Private Function OnEndDeleteSchZag(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As SCHBrisanjeOdgovor = Me.EndDeleteSchZag(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Does nothing when no DeleteSchZagCompleted handler is attached, so the response is then
        ''' discarded.
        ''' </summary>
        Private Sub OnDeleteSchZagCompleted(ByVal state As Object)
            If (Not (Me.DeleteSchZagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMSCH.ICloudRMSCH).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMSCH.ICloudRMSCH).InvokeAsyncCompletedEventArgs)
                RaiseEvent DeleteSchZagCompleted(Me, New DeleteSchZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state. It forwards Nothing as the userState.
        ''' </summary>
        Public Overloads Sub DeleteSchZagAsync(ByVal request As SCHBrisiZagReq)
            Me.DeleteSchZagAsync(request, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each of the three delegate fields is assigned only when empty. Repeated calls therefore
        ''' reuse them, while each call still gets its own AsyncOperation inside InvokeAsync.
        ''' </summary>
        Public Overloads Sub DeleteSchZagAsync(ByVal request As SCHBrisiZagReq, ByVal userState As Object)
            If (Me.onBeginDeleteSchZagDelegate Is Nothing) Then
                Me.onBeginDeleteSchZagDelegate = AddressOf Me.OnBeginDeleteSchZag
            End If
            If (Me.onEndDeleteSchZagDelegate Is Nothing) Then
                Me.onEndDeleteSchZagDelegate = AddressOf Me.OnEndDeleteSchZag
            End If
            If (Me.onDeleteSchZagCompletedDelegate Is Nothing) Then
                Me.onDeleteSchZagCompletedDelegate = AddressOf Me.OnDeleteSchZagCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginDeleteSchZagDelegate, New Object() {request}, Me.onEndDeleteSchZagDelegate, Me.onDeleteSchZagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking DeleteSchSta call. It shares its response type with DeleteSchZag.
        ''' </summary>
        Public Function DeleteSchSta(ByVal request As SCHBrisiStaReq) As SCHBrisanjeOdgovor Implements ICloudRMSCH.DeleteSchSta
            Return MyBase.Channel.DeleteSchSta(request)
        End Function
        
        ''' <summary>
        ''' Starts DeleteSchSta asynchronously. It must be matched by EndDeleteSchSta.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDeleteSchSta(ByVal request As SCHBrisiStaReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRMSCH.BeginDeleteSchSta
            Return MyBase.Channel.BeginDeleteSchSta(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes DeleteSchSta. Faults and communication errors are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDeleteSchSta(ByVal result As System.IAsyncResult) As SCHBrisanjeOdgovor Implements ICloudRMSCH.EndDeleteSchSta
            Return MyBase.Channel.EndDeleteSchSta(result)
        End Function
        
        ''' <summary>
        ''' Recovers the DeleteSchSta request from the array passed through InvokeAsync.
        ''' </summary>
        Private Function OnBeginDeleteSchSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim request As SCHBrisiStaReq = CType(inValues(0),SCHBrisiStaReq)
            Return Me.BeginDeleteSchSta(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the DeleteSchSta response for the completion arguments.
        ''' </summary>
        Private Function OnEndDeleteSchSta(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As SCHBrisanjeOdgovor = Me.EndDeleteSchSta(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Builds DeleteSchStaCompletedEventArgs from the base completion arguments only when
        ''' someone listens.
        ''' </summary>
        Private Sub OnDeleteSchStaCompleted(ByVal state As Object)
            If (Not (Me.DeleteSchStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMSCH.ICloudRMSCH).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMSCH.ICloudRMSCH).InvokeAsyncCompletedEventArgs)
                RaiseEvent DeleteSchStaCompleted(Me, New DeleteSchStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts DeleteSchSta with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub DeleteSchStaAsync(ByVal request As SCHBrisiStaReq)
            Me.DeleteSchStaAsync(request, Nothing)
        End Sub
        
        ''' <summary>
        ''' Fills the DeleteSchSta delegate fields on first use, then starts the call through
        ''' InvokeAsync, which returns immediately.
        ''' </summary>
        Public Overloads Sub DeleteSchStaAsync(ByVal request As SCHBrisiStaReq, ByVal userState As Object)
            If (Me.onBeginDeleteSchStaDelegate Is Nothing) Then
                Me.onBeginDeleteSchStaDelegate = AddressOf Me.OnBeginDeleteSchSta
            End If
            If (Me.onEndDeleteSchStaDelegate Is Nothing) Then
                Me.onEndDeleteSchStaDelegate = AddressOf Me.OnEndDeleteSchSta
            End If
            If (Me.onDeleteSchStaCompletedDelegate Is Nothing) Then
                Me.onDeleteSchStaCompletedDelegate = AddressOf Me.OnDeleteSchStaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginDeleteSchStaDelegate, New Object() {request}, Me.onEndDeleteSchStaDelegate, Me.onDeleteSchStaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking NapraviFakturaTemplate call. It has its own request and response types.
        ''' </summary>
        Public Function NapraviFakturaTemplate(ByVal request As NapraviFakturaTemplateRequest) As NapraviFakturaTemplateResponse Implements ICloudRMSCH.NapraviFakturaTemplate
            Return MyBase.Channel.NapraviFakturaTemplate(request)
        End Function
        
        ''' <summary>
        ''' Starts NapraviFakturaTemplate asynchronously. The caller completes it with
        ''' EndNapraviFakturaTemplate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginNapraviFakturaTemplate(ByVal request As NapraviFakturaTemplateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRMSCH.BeginNapraviFakturaTemplate
            Return MyBase.Channel.BeginNapraviFakturaTemplate(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes NapraviFakturaTemplate, and exceptions from the remote call surface here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndNapraviFakturaTemplate(ByVal result As System.IAsyncResult) As NapraviFakturaTemplateResponse Implements ICloudRMSCH.EndNapraviFakturaTemplate
            Return MyBase.Channel.EndNapraviFakturaTemplate(result)
        End Function
        
        ''' <summary>
        ''' Takes the NapraviFakturaTemplate request from index 0 of the array built by
        ''' NapraviFakturaTemplateAsync.
        ''' </summary>
        Private Function OnBeginNapraviFakturaTemplate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim request As NapraviFakturaTemplateRequest = CType(inValues(0),NapraviFakturaTemplateRequest)
            Return Me.BeginNapraviFakturaTemplate(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Turns the NapraviFakturaTemplate response into the one-element Results array.
        ''' </summary>
        Private Function OnEndNapraviFakturaTemplate(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As NapraviFakturaTemplateResponse = Me.EndNapraviFakturaTemplate(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises NapraviFakturaTemplateCompleted with the typed arguments only when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnNapraviFakturaTemplateCompleted(ByVal state As Object)
            If (Not (Me.NapraviFakturaTemplateCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMSCH.ICloudRMSCH).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMSCH.ICloudRMSCH).InvokeAsyncCompletedEventArgs)
                RaiseEvent NapraviFakturaTemplateCompleted(Me, New NapraviFakturaTemplateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts NapraviFakturaTemplate without user state.
        ''' </summary>
        Public Overloads Sub NapraviFakturaTemplateAsync(ByVal request As NapraviFakturaTemplateRequest)
            Me.NapraviFakturaTemplateAsync(request, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the NapraviFakturaTemplate delegates on first call and starts the operation
        ''' through InvokeAsync. The result arrives only through NapraviFakturaTemplateCompleted.
        ''' </summary>
        Public Overloads Sub NapraviFakturaTemplateAsync(ByVal request As NapraviFakturaTemplateRequest, ByVal userState As Object)
            If (Me.onBeginNapraviFakturaTemplateDelegate Is Nothing) Then
                Me.onBeginNapraviFakturaTemplateDelegate = AddressOf Me.OnBeginNapraviFakturaTemplate
            End If
            If (Me.onEndNapraviFakturaTemplateDelegate Is Nothing) Then
                Me.onEndNapraviFakturaTemplateDelegate = AddressOf Me.OnEndNapraviFakturaTemplate
            End If
            If (Me.onNapraviFakturaTemplateCompletedDelegate Is Nothing) Then
                Me.onNapraviFakturaTemplateCompletedDelegate = AddressOf Me.OnNapraviFakturaTemplateCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginNapraviFakturaTemplateDelegate, New Object() {request}, Me.onEndNapraviFakturaTemplateDelegate, Me.onNapraviFakturaTemplateCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking SaveRevZag call. It takes its own request type but returns the same response
        ''' type as SaveZag.
        ''' </summary>
        Public Function SaveRevZag(ByVal request As RMRevZagReq) As SCHSnimiResponse Implements ICloudRMSCH.SaveRevZag
            Return MyBase.Channel.SaveRevZag(request)
        End Function
        
        ''' <summary>
        ''' Starts SaveRevZag asynchronously. It must be paired with EndSaveRevZag.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSaveRevZag(ByVal request As RMRevZagReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRMSCH.BeginSaveRevZag
            Return MyBase.Channel.BeginSaveRevZag(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes SaveRevZag and rethrows failures of the remote call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSaveRevZag(ByVal result As System.IAsyncResult) As SCHSnimiResponse Implements ICloudRMSCH.EndSaveRevZag
            Return MyBase.Channel.EndSaveRevZag(result)
        End Function
        
        ''' <summary>
        ''' Casts index 0 back to the SaveRevZag request placed there by SaveRevZagAsync.
        ''' </summary>
        Private Function OnBeginSaveRevZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim request As RMRevZagReq = CType(inValues(0),RMRevZagReq)
            Return Me.BeginSaveRevZag(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the SaveRevZag response as Results(0).
        ''' </summary>
        Private Function OnEndSaveRevZag(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As SCHSnimiResponse = Me.EndSaveRevZag(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises SaveRevZagCompleted only when a handler exists, passing Error and Cancelled along
        ''' so that handlers can check them before reading the result.
        ''' </summary>
        Private Sub OnSaveRevZagCompleted(ByVal state As Object)
            If (Not (Me.SaveRevZagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMSCH.ICloudRMSCH).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMSCH.ICloudRMSCH).InvokeAsyncCompletedEventArgs)
                RaiseEvent SaveRevZagCompleted(Me, New SaveRevZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts SaveRevZag with no user state.
        ''' </summary>
        Public Overloads Sub SaveRevZagAsync(ByVal request As RMRevZagReq)
            Me.SaveRevZagAsync(request, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the SaveRevZag delegate trio and starts the call. The reply is delivered
        ''' through SaveRevZagCompleted in the caller's synchronization context.
        ''' </summary>
        Public Overloads Sub SaveRevZagAsync(ByVal request As RMRevZagReq, ByVal userState As Object)
            If (Me.onBeginSaveRevZagDelegate Is Nothing) Then
                Me.onBeginSaveRevZagDelegate = AddressOf Me.OnBeginSaveRevZag
            End If
            If (Me.onEndSaveRevZagDelegate Is Nothing) Then
                Me.onEndSaveRevZagDelegate = AddressOf Me.OnEndSaveRevZag
            End If
            If (Me.onSaveRevZagCompletedDelegate Is Nothing) Then
                Me.onSaveRevZagCompletedDelegate = AddressOf Me.OnSaveRevZagCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSaveRevZagDelegate, New Object() {request}, Me.onEndSaveRevZagDelegate, Me.onSaveRevZagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking SaveRevSta call. It returns the same response type as the other save
        ''' operations.
        ''' </summary>
        Public Function SaveRevSta(ByVal request As RMRevStaReq) As SCHSnimiResponse Implements ICloudRMSCH.SaveRevSta
            Return MyBase.Channel.SaveRevSta(request)
        End Function
        
        ''' <summary>
        ''' Starts SaveRevSta asynchronously. It must be completed with EndSaveRevSta.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSaveRevSta(ByVal request As RMRevStaReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRMSCH.BeginSaveRevSta
            Return MyBase.Channel.BeginSaveRevSta(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes SaveRevSta, and faults surface here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSaveRevSta(ByVal result As System.IAsyncResult) As SCHSnimiResponse Implements ICloudRMSCH.EndSaveRevSta
            Return MyBase.Channel.EndSaveRevSta(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the SaveRevSta request from index 0 of the InvokeAsync array.
        ''' </summary>
        Private Function OnBeginSaveRevSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim request As RMRevStaReq = CType(inValues(0),RMRevStaReq)
            Return Me.BeginSaveRevSta(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the SaveRevSta response in the one-element array used as Results.
        ''' </summary>
        Private Function OnEndSaveRevSta(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As SCHSnimiResponse = Me.EndSaveRevSta(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Builds SaveRevStaCompletedEventArgs and raises the event, but only when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnSaveRevStaCompleted(ByVal state As Object)
            If (Not (Me.SaveRevStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMSCH.ICloudRMSCH).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMSCH.ICloudRMSCH).InvokeAsyncCompletedEventArgs)
                RaiseEvent SaveRevStaCompleted(Me, New SaveRevStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts SaveRevSta with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub SaveRevStaAsync(ByVal request As RMRevStaReq)
            Me.SaveRevStaAsync(request, Nothing)
        End Sub
        
        ''' <summary>
        ''' Fills the SaveRevSta delegate fields on first use, then starts the call through
        ''' InvokeAsync. This is the last of the seven identical Async flows in the class.
        ''' </summary>
        Public Overloads Sub SaveRevStaAsync(ByVal request As RMRevStaReq, ByVal userState As Object)
            If (Me.onBeginSaveRevStaDelegate Is Nothing) Then
                Me.onBeginSaveRevStaDelegate = AddressOf Me.OnBeginSaveRevSta
            End If
            If (Me.onEndSaveRevStaDelegate Is Nothing) Then
                Me.onEndSaveRevStaDelegate = AddressOf Me.OnEndSaveRevSta
            End If
            If (Me.onSaveRevStaCompletedDelegate Is Nothing) Then
                Me.onSaveRevStaCompletedDelegate = AddressOf Me.OnSaveRevStaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSaveRevStaDelegate, New Object() {request}, Me.onEndSaveRevStaDelegate, Me.onSaveRevStaCompletedDelegate, userState)
        End Sub
        
    End Class
    
End Namespace
