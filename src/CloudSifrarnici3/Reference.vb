' Client side of a WCF service with three save operations, each reachable three ways: a blocking
' call, a Begin/End pair, and an event-based XxxAsync method. Both list-style operations exchange
' the same message contracts. SifReq3 carries FirmaID as a SOAP header and isNew plus a DataSet in
' the body; SifResp3Str returns Sifra as a header and noviPLU plus sMessage in the body. On the
' event path, XxxAsync hands an input array to ClientBase.InvokeAsync, which calls OnBeginXxx to
' unpack it, then OnEndXxx to pack the results into an object array, and finally OnXxxCompleted to
' raise the event. The event-args classes read that array by fixed index, so the packing order in
' OnEndXxx and the indexes in the matching CompletedEventArgs class must change together.
Namespace CloudSifrarnici3
    
    ''' <summary>
    ''' Request message shared by Snimi_Partneri and Snimi_ObrJed. IsWrapped puts the two body
    ''' members inside a SifReq3 wrapper element, while FirmaID travels outside it as a header.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SifReq3", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SifReq3
        
        ''' <summary>
        ''' Sent as a SOAP header rather than in the body, so the service reads it separately from
        ''' the wrapped body members.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' Order fixes the body sequence: isNew is serialized before DSS, whatever order the fields
        ''' are declared in.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public isNew As Boolean
        
        ''' <summary>
        ''' The whole DataSet, with its tables and rows, is serialized into the body, so its size
        ''' drives the size of the request message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public DSS As Global.System.Data.DataSet
        
        ''' <summary>
        ''' Used by the flattened overloads in the client, which create an empty request and then
        ''' assign each field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As Global.System.Data.DataSet)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.isNew = isNew
            Me.DSS = DSS
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Snimi_Partneri and Snimi_ObrJed. The flattened client overloads return the header
    ''' Sifra as their function result and hand back the two body members through ByRef parameters.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SifResp3Str", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SifResp3Str
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public Sifra As String
        
        ''' <summary>
        ''' Body order is noviPLU first (Order 0), then sMessage (Order 1).
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public noviPLU As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Sifra As String, ByVal noviPLU As Integer, ByVal sMessage As String)
            MyBase.New
            Me.Sifra = Sifra
            Me.noviPLU = noviPLU
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Completion data for Snimi_MojaFirmaAsync; results holds the single string that
    ''' OnEndSnimi_MojaFirma packs at index 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Snimi_MojaFirmaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' RaiseExceptionIfNecessary throws when the call failed or was cancelled. Reading
                ' Result after an error therefore raises an exception instead of returning
                ' Nothing, so handlers should check Error and Cancelled first.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for Snimi_PartneriAsync. Indexes 0, 1 and 2 follow the array
    ''' OnEndSnimi_Partneri builds: {noviPLU, sMessage, Sifra}.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Snimi_PartneriCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property noviPLU() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' results(0) holds a boxed Integer, so this unboxes it; if the packing order
                ' changed, this cast would throw.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
        
        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Index 2 is the header value Sifra, returned as the main result of the flattened End
        ''' method.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for Snimi_ObrJedAsync, with the same three-slot layout that
    ''' OnEndSnimi_ObrJed packs: noviPLU, sMessage, Sifra.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Snimi_ObrJedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property noviPLU() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
        
        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Proxy over the ICloudSifrarnici3 channel that ClientBase opens. Every public operation ends
    ''' up calling MyBase.Channel, either directly or through the interface.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudSifrarnici3Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici3.ICloudSifrarnici3)
        Implements LineWin.CloudSifrarnici3.ICloudSifrarnici3
        
        ''' <summary>
        ''' Delegate caches for the event-based pattern. Each is created on the first matching
        ''' XxxAsync call and reused afterwards, so repeated calls do not allocate new delegates.
        ''' </summary>
        Private onBeginSnimi_MojaFirmaDelegate As BeginOperationDelegate
        
        Private onEndSnimi_MojaFirmaDelegate As EndOperationDelegate
        
        Private onSnimi_MojaFirmaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSnimi_PartneriDelegate As BeginOperationDelegate
        
        Private onEndSnimi_PartneriDelegate As EndOperationDelegate
        
        Private onSnimi_PartneriCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSnimi_ObrJedDelegate As BeginOperationDelegate
        
        Private onEndSnimi_ObrJedDelegate As EndOperationDelegate
        
        Private onSnimi_ObrJedCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Uses the endpoint configured for the ICloudSifrarnici3 contract in the application
        ''' config; this fails if there is none, or more than one without a name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and settings from the named config endpoint but overrides its address
        ''' with remoteAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint entirely in code, with no config file entry needed.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Raised only by the XxxAsync path, once per call, after OnEndXxx has collected the
        ''' results or captured the error.
        ''' </summary>
        Public Event Snimi_MojaFirmaCompleted As System.EventHandler(Of Snimi_MojaFirmaCompletedEventArgs)
        
        Public Event Snimi_PartneriCompleted As System.EventHandler(Of Snimi_PartneriCompletedEventArgs)
        
        Public Event Snimi_ObrJedCompleted As System.EventHandler(Of Snimi_ObrJedCompletedEventArgs)
        
        ''' <summary>
        ''' Blocks until the reply arrives; fault and communication exceptions propagate directly to
        ''' the caller.
        ''' </summary>
        Public Function Snimi_MojaFirma(ByVal Firma As String, ByVal cFirma As LineWin.CloudSifrarnici3.classMojaFirma) As String Implements LineWin.CloudSifrarnici3.ICloudSifrarnici3.Snimi_MojaFirma
            Return MyBase.Channel.Snimi_MojaFirma(Firma, cFirma)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimi_MojaFirma(ByVal Firma As String, ByVal cFirma As LineWin.CloudSifrarnici3.classMojaFirma, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici3.ICloudSifrarnici3.BeginSnimi_MojaFirma
            Return MyBase.Channel.BeginSnimi_MojaFirma(Firma, cFirma, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimi_MojaFirma(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSifrarnici3.ICloudSifrarnici3.EndSnimi_MojaFirma
            Return MyBase.Channel.EndSnimi_MojaFirma(result)
        End Function
        
        ''' <summary>
        ''' Called by InvokeAsync with the array built in Snimi_MojaFirmaAsync, so index 0 must be
        ''' Firma and index 1 must be cFirma.
        ''' </summary>
        Private Function OnBeginSnimi_MojaFirma(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim cFirma As LineWin.CloudSifrarnici3.classMojaFirma = CType(inValues(1),LineWin.CloudSifrarnici3.classMojaFirma)
            Return Me.BeginSnimi_MojaFirma(Firma, cFirma, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single return value so that Snimi_MojaFirmaCompletedEventArgs.Result can read
        ''' it at index 0.
        ''' </summary>
        Private Function OnEndSnimi_MojaFirma(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndSnimi_MojaFirma(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnSnimi_MojaFirmaCompleted(ByVal state As Object)
            ' Snimi_MojaFirmaCompletedEvent is the backing delegate field Visual Basic creates for
            ' the event. When it is Nothing no handler is attached, so no args object is built.
            If (Not (Me.Snimi_MojaFirmaCompletedEvent) Is Nothing) Then
                ' state is the InvokeAsyncCompletedEventArgs that ClientBase passes in, carrying
                ' the OnEnd results array, any Error, the Cancelled flag and the caller's
                ' UserState.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici3.ICloudSifrarnici3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici3.ICloudSifrarnici3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Snimi_MojaFirmaCompleted(Me, New Snimi_MojaFirmaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; it passes Nothing, so handlers cannot tell concurrent calls
        ''' apart by state.
        ''' </summary>
        Public Overloads Sub Snimi_MojaFirmaAsync(ByVal Firma As String, ByVal cFirma As LineWin.CloudSifrarnici3.classMojaFirma)
            Me.Snimi_MojaFirmaAsync(Firma, cFirma, Nothing)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync creates an asynchronous operation for the call and posts the completed
        ''' callback through it. Handlers therefore run on the caller's synchronization context when
        ''' one exists, rather than on an I/O thread.
        ''' </summary>
        Public Overloads Sub Snimi_MojaFirmaAsync(ByVal Firma As String, ByVal cFirma As LineWin.CloudSifrarnici3.classMojaFirma, ByVal userState As Object)
            If (Me.onBeginSnimi_MojaFirmaDelegate Is Nothing) Then
                Me.onBeginSnimi_MojaFirmaDelegate = AddressOf Me.OnBeginSnimi_MojaFirma
            End If
            If (Me.onEndSnimi_MojaFirmaDelegate Is Nothing) Then
                Me.onEndSnimi_MojaFirmaDelegate = AddressOf Me.OnEndSnimi_MojaFirma
            End If
            If (Me.onSnimi_MojaFirmaCompletedDelegate Is Nothing) Then
                Me.onSnimi_MojaFirmaCompletedDelegate = AddressOf Me.OnSnimi_MojaFirmaCompleted
            End If
            ' The order of this input array is what OnBeginSnimi_MojaFirma unpacks by index.
            MyBase.InvokeAsync(Me.onBeginSnimi_MojaFirmaDelegate, New Object() {Firma, cFirma}, Me.onEndSnimi_MojaFirmaDelegate, Me.onSnimi_MojaFirmaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract form: the caller supplies a full SifReq3 and receives the full
        ''' SifResp3Str.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Snimi_Partneri(ByVal request As LineWin.CloudSifrarnici3.SifReq3) As LineWin.CloudSifrarnici3.SifResp3Str Implements LineWin.CloudSifrarnici3.ICloudSifrarnici3.Snimi_Partneri
            Return MyBase.Channel.Snimi_Partneri(request)
        End Function
        
        ''' <summary>
        ''' Flattened form. It copies the three arguments into a new SifReq3, sends it, and splits
        ''' the reply. For example, a reply with Sifra "A", noviPLU 7 and sMessage "ok" returns "A"
        ''' and sets noviPLU to 7 and sMessage to "ok".
        ''' </summary>
        Public Function Snimi_Partneri(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, <System.Runtime.InteropServices.OutAttribute()> ByRef noviPLU As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As String
            Dim inValue As LineWin.CloudSifrarnici3.SifReq3 = New LineWin.CloudSifrarnici3.SifReq3()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.DSS = DSS
            ' Casting to the interface selects the single-argument contract method, rather than
            ' this five-argument overload.
            Dim retVal As LineWin.CloudSifrarnici3.SifResp3Str = CType(Me,LineWin.CloudSifrarnici3.ICloudSifrarnici3).Snimi_Partneri(inValue)
            noviPLU = retVal.noviPLU
            sMessage = retVal.sMessage
            ' Sifra arrives as a header, yet it is returned as the function value, while the body
            ' members go out through ByRef.
            Return retVal.Sifra
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimi_Partneri(ByVal request As LineWin.CloudSifrarnici3.SifReq3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici3.ICloudSifrarnici3.BeginSnimi_Partneri
            Return MyBase.Channel.BeginSnimi_Partneri(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flattened Begin; it builds the same SifReq3 as the blocking overload and starts the
        ''' contract call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimi_Partneri(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudSifrarnici3.SifReq3 = New LineWin.CloudSifrarnici3.SifReq3()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.DSS = DSS
            Return CType(Me,LineWin.CloudSifrarnici3.ICloudSifrarnici3).BeginSnimi_Partneri(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimi_Partneri(ByVal result As System.IAsyncResult) As LineWin.CloudSifrarnici3.SifResp3Str Implements LineWin.CloudSifrarnici3.ICloudSifrarnici3.EndSnimi_Partneri
            Return MyBase.Channel.EndSnimi_Partneri(result)
        End Function
        
        ''' <summary>
        ''' Pairs with either Begin overload, because both start the same contract call; it splits
        ''' the reply exactly as the blocking flattened overload does.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimi_Partneri(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef noviPLU As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As String
            Dim retVal As LineWin.CloudSifrarnici3.SifResp3Str = CType(Me,LineWin.CloudSifrarnici3.ICloudSifrarnici3).EndSnimi_Partneri(result)
            noviPLU = retVal.noviPLU
            sMessage = retVal.sMessage
            Return retVal.Sifra
        End Function
        
        ''' <summary>
        ''' Indexes 0 to 2 must match the array in Snimi_PartneriAsync: FirmaID, then isNew, then
        ''' DSS.
        ''' </summary>
        Private Function OnBeginSnimi_Partneri(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' Unboxes the Boolean; a reordered input array would throw InvalidCastException here.
            Dim isNew As Boolean = CType(inValues(1),Boolean)
            Dim DSS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Return Me.BeginSnimi_Partneri(FirmaID, isNew, DSS, callback, asyncState)
        End Function
        
        Private Function OnEndSnimi_Partneri(ByVal result As System.IAsyncResult) As Object()
            ' Gives the ByRef locals their default values (0 and Nothing) before they are filled
            ' by EndSnimi_Partneri.
            Dim noviPLU As Integer = Me.GetDefaultValueForInitialization(Of Integer)
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As String = Me.EndSnimi_Partneri(result, noviPLU, sMessage)
            ' This order is the contract with Snimi_PartneriCompletedEventArgs, which reads
            ' noviPLU at 0, sMessage at 1 and Sifra at 2.
            Return New Object() {noviPLU, sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises the event only when a handler is attached, wrapping the raw results so its
        ''' properties can read them by index.
        ''' </summary>
        Private Sub OnSnimi_PartneriCompleted(ByVal state As Object)
            If (Not (Me.Snimi_PartneriCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici3.ICloudSifrarnici3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici3.ICloudSifrarnici3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Snimi_PartneriCompleted(Me, New Snimi_PartneriCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; it passes Nothing as the state.
        ''' </summary>
        Public Overloads Sub Snimi_PartneriAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet)
            Me.Snimi_PartneriAsync(FirmaID, isNew, DSS, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the three delegates lazily, then starts the call. Completion flows from
        ''' OnBeginSnimi_Partneri to OnEndSnimi_Partneri to OnSnimi_PartneriCompleted.
        ''' </summary>
        Public Overloads Sub Snimi_PartneriAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginSnimi_PartneriDelegate Is Nothing) Then
                Me.onBeginSnimi_PartneriDelegate = AddressOf Me.OnBeginSnimi_Partneri
            End If
            If (Me.onEndSnimi_PartneriDelegate Is Nothing) Then
                Me.onEndSnimi_PartneriDelegate = AddressOf Me.OnEndSnimi_Partneri
            End If
            If (Me.onSnimi_PartneriCompletedDelegate Is Nothing) Then
                Me.onSnimi_PartneriCompletedDelegate = AddressOf Me.OnSnimi_PartneriCompleted
            End If
            ' Input order FirmaID, isNew, DSS must stay in step with OnBeginSnimi_Partneri.
            MyBase.InvokeAsync(Me.onBeginSnimi_PartneriDelegate, New Object() {FirmaID, isNew, DSS}, Me.onEndSnimi_PartneriDelegate, Me.onSnimi_PartneriCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract form of Snimi_ObrJed, using the same request and reply types as
        ''' Snimi_Partneri.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Snimi_ObrJed(ByVal request As LineWin.CloudSifrarnici3.SifReq3) As LineWin.CloudSifrarnici3.SifResp3Str Implements LineWin.CloudSifrarnici3.ICloudSifrarnici3.Snimi_ObrJed
            Return MyBase.Channel.Snimi_ObrJed(request)
        End Function
        
        ''' <summary>
        ''' Flattened form. It builds SifReq3 from the arguments, returns the header Sifra, and
        ''' passes noviPLU and sMessage back through ByRef.
        ''' </summary>
        Public Function Snimi_ObrJed(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, <System.Runtime.InteropServices.OutAttribute()> ByRef noviPLU As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As String
            Dim inValue As LineWin.CloudSifrarnici3.SifReq3 = New LineWin.CloudSifrarnici3.SifReq3()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.DSS = DSS
            ' The interface cast reaches the request-object implementation, which forwards to the
            ' channel.
            Dim retVal As LineWin.CloudSifrarnici3.SifResp3Str = CType(Me,LineWin.CloudSifrarnici3.ICloudSifrarnici3).Snimi_ObrJed(inValue)
            noviPLU = retVal.noviPLU
            sMessage = retVal.sMessage
            Return retVal.Sifra
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimi_ObrJed(ByVal request As LineWin.CloudSifrarnici3.SifReq3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici3.ICloudSifrarnici3.BeginSnimi_ObrJed
            Return MyBase.Channel.BeginSnimi_ObrJed(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flattened Begin; it packs the arguments into a new SifReq3 before starting the contract
        ''' call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimi_ObrJed(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudSifrarnici3.SifReq3 = New LineWin.CloudSifrarnici3.SifReq3()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.DSS = DSS
            Return CType(Me,LineWin.CloudSifrarnici3.ICloudSifrarnici3).BeginSnimi_ObrJed(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimi_ObrJed(ByVal result As System.IAsyncResult) As LineWin.CloudSifrarnici3.SifResp3Str Implements LineWin.CloudSifrarnici3.ICloudSifrarnici3.EndSnimi_ObrJed
            Return MyBase.Channel.EndSnimi_ObrJed(result)
        End Function
        
        ''' <summary>
        ''' Works with either Begin overload, and maps the reply the same way as the blocking
        ''' flattened call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimi_ObrJed(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef noviPLU As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As String
            Dim retVal As LineWin.CloudSifrarnici3.SifResp3Str = CType(Me,LineWin.CloudSifrarnici3.ICloudSifrarnici3).EndSnimi_ObrJed(result)
            noviPLU = retVal.noviPLU
            sMessage = retVal.sMessage
            Return retVal.Sifra
        End Function
        
        ''' <summary>
        ''' Unpacks the array built in Snimi_ObrJedAsync, in the same index order as
        ''' OnBeginSnimi_Partneri.
        ''' </summary>
        Private Function OnBeginSnimi_ObrJed(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim isNew As Boolean = CType(inValues(1),Boolean)
            Dim DSS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Return Me.BeginSnimi_ObrJed(FirmaID, isNew, DSS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Initializes the ByRef targets to 0 and Nothing before EndSnimi_ObrJed fills them.
        ''' </summary>
        Private Function OnEndSnimi_ObrJed(ByVal result As System.IAsyncResult) As Object()
            Dim noviPLU As Integer = Me.GetDefaultValueForInitialization(Of Integer)
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As String = Me.EndSnimi_ObrJed(result, noviPLU, sMessage)
            ' This slot order is read by Snimi_ObrJedCompletedEventArgs at indexes 0, 1 and 2.
            Return New Object() {noviPLU, sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Builds the event args only when a subscriber exists; any error from OnEndSnimi_ObrJed
        ''' reaches the handler through e.Error.
        ''' </summary>
        Private Sub OnSnimi_ObrJedCompleted(ByVal state As Object)
            If (Not (Me.Snimi_ObrJedCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici3.ICloudSifrarnici3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici3.ICloudSifrarnici3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Snimi_ObrJedCompleted(Me, New Snimi_ObrJedCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; it passes Nothing as the state.
        ''' </summary>
        Public Overloads Sub Snimi_ObrJedAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet)
            Me.Snimi_ObrJedAsync(FirmaID, isNew, DSS, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other Async methods, so only the first call allocates
        ''' them.
        ''' </summary>
        Public Overloads Sub Snimi_ObrJedAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginSnimi_ObrJedDelegate Is Nothing) Then
                Me.onBeginSnimi_ObrJedDelegate = AddressOf Me.OnBeginSnimi_ObrJed
            End If
            If (Me.onEndSnimi_ObrJedDelegate Is Nothing) Then
                Me.onEndSnimi_ObrJedDelegate = AddressOf Me.OnEndSnimi_ObrJed
            End If
            If (Me.onSnimi_ObrJedCompletedDelegate Is Nothing) Then
                Me.onSnimi_ObrJedCompletedDelegate = AddressOf Me.OnSnimi_ObrJedCompleted
            End If
            ' Input order FirmaID, isNew, DSS must stay in step with OnBeginSnimi_ObrJed.
            MyBase.InvokeAsync(Me.onBeginSnimi_ObrJedDelegate, New Object() {FirmaID, isNew, DSS}, Me.onEndSnimi_ObrJedDelegate, Me.onSnimi_ObrJedCompletedDelegate, userState)
        End Sub
    End Class
End Namespace
