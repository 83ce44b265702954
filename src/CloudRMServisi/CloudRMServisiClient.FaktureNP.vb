' Forwards a group of ICloudRMServisi operations to the WCF channel held by ClientBase. Most
' operations appear in three forms: a blocking call, a Begin/End pair, and an event-based XxxAsync
' method. The event path always runs in the same order. XxxAsync caches three delegates and passes
' them, with a packed argument array, to ClientBase.InvokeAsync. OnBeginXxx unpacks that array by
' position and calls BeginXxx, then OnEndXxx calls EndXxx and packs the ByRef sMessage and the
' return value into a results array. Finally OnXxxCompleted wraps those results in the operation's
' completed-event arguments and raises the event, and the cached delegate fields are the only
' state kept between calls.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace CloudRMServisi
    
    Partial Public Class CloudRMServisiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi)
        Implements LineWin.CloudRMServisi.ICloudRMServisi
        
        ''' <summary>
        ''' End delegate for the UprosjecenjeNC_Uprosjeci event path, invoked by ClientBase once the
        ''' channel's asynchronous call has finished. The array it returns becomes e.Results of the
        ''' completed event and is positional: index 0 is the service's sMessage and index 1 the
        ''' returned string, so swapping them changes what subscribers read.
        ''' </summary>
        Private Function OnEndUprosjecenjeNC_Uprosjeci(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization gives Nothing for String. The local only needs a
            ' definite value before being passed ByRef, where the End call fills it with the
            ' message carried in the reply.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            ' If the remote call faulted, this End call throws. ClientBase.InvokeAsync catches the
            ' exception and reports it as e.Error in the completed event rather than on the
            ' callback thread.
            Dim retVal As String = Me.EndUprosjecenjeNC_Uprosjeci(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Completion delegate that ClientBase.InvokeAsync posts through its AsyncOperation. When
        ''' the starting thread had a UI synchronization context, this runs back on that thread.
        ''' </summary>
        Private Sub OnUprosjecenjeNC_UprosjeciCompleted(ByVal state As Object)
            ' The hidden ...Event backing field is Nothing while no handler is attached. In that
            ' case the results, any error and the cancellation flag are dropped without notice.
            If (Not (Me.UprosjecenjeNC_UprosjeciCompletedEvent) Is Nothing) Then
                ' On this path state is the InvokeAsyncCompletedEventArgs that ClientBase built
                ' for this call. Its Results is Nothing when Error is set, so subscribers should
                ' check Error first.
                Dim e As System.ServiceModel.ClientBase(Of ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                ' Copies results, error, cancellation and user state into the operation-specific
                ' event type so handlers get typed access. The sender is this client instance.
                RaiseEvent UprosjecenjeNC_UprosjeciCompleted(Me, New UprosjecenjeNC_UprosjeciCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with userState Nothing, so concurrent UprosjecenjeNC_Uprosjeci calls
        ''' started this way cannot be told apart through e.UserState.
        ''' </summary>
        Public Overloads Sub UprosjecenjeNC_UprosjeciAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Jezik As String, ByVal AzurirajVPC As Boolean, ByVal AzururajNC As Boolean, ByVal sMessage As String)
            Me.UprosjecenjeNC_UprosjeciAsync(FirmaID, DS, VN, Nalog, DatNalog, Jezik, AzurirajVPC, AzururajNC, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Here sMessage is ByVal, so the value the service sends back never reaches the caller's
        ''' variable and arrives only in the completed event. userState travels untouched to
        ''' e.UserState.
        ''' </summary>
        Public Overloads Sub UprosjecenjeNC_UprosjeciAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Jezik As String, ByVal AzurirajVPC As Boolean, ByVal AzururajNC As Boolean, ByVal sMessage As String, ByVal userState As Object)
            ' Each of the three delegates is created on first use and kept in a field, so every
            ' later call reuses the same instances. None of these checks starts any remote work.
            If (Me.onBeginUprosjecenjeNC_UprosjeciDelegate Is Nothing) Then
                Me.onBeginUprosjecenjeNC_UprosjeciDelegate = AddressOf Me.OnBeginUprosjecenjeNC_Uprosjeci
            End If
            If (Me.onEndUprosjecenjeNC_UprosjeciDelegate Is Nothing) Then
                Me.onEndUprosjecenjeNC_UprosjeciDelegate = AddressOf Me.OnEndUprosjecenjeNC_Uprosjeci
            End If
            If (Me.onUprosjecenjeNC_UprosjeciCompletedDelegate Is Nothing) Then
                Me.onUprosjecenjeNC_UprosjeciCompletedDelegate = AddressOf Me.OnUprosjecenjeNC_UprosjeciCompleted
            End If
            ' The array order must match the positions the begin delegate unpacks: FirmaID at 0,
            ' DS at 1 and so on to sMessage at 8. DatNalog is boxed as a Date at 4, and
            ' AzurirajVPC and AzururajNC are Booleans at 6 and 7. This call returns at once, and
            ' the outcome arrives through the completion delegate.
            MyBase.InvokeAsync(Me.onBeginUprosjecenjeNC_UprosjeciDelegate, New Object() {FirmaID, DS, VN, Nalog, DatNalog, Jezik, AzurirajVPC, AzururajNC, sMessage}, Me.onEndUprosjecenjeNC_UprosjeciDelegate, Me.onUprosjecenjeNC_UprosjeciCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form: waits for the reply, returns its DataSet and overwrites sMessage through
        ''' ByRef with the message from the service.
        ''' </summary>
        Public Function FaktureNP_PopulateNalozi(ByVal FirmaID As String, ByVal SviNalozi As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.FaktureNP_PopulateNalozi
            ' Any communication or service fault is thrown straight to the caller here. The
            ' FaktureNP_PopulateNaloziAsync path reports such faults in e.Error instead.
            Return MyBase.Channel.FaktureNP_PopulateNalozi(FirmaID, SviNalozi, sMessage)
        End Function
        
        ''' <summary>
        ''' EditorBrowsableState.Advanced hides this from default IntelliSense, steering callers to
        ''' the blocking method or the event-based overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginFaktureNP_PopulateNalozi(ByVal FirmaID As String, ByVal SviNalozi As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginFaktureNP_PopulateNalozi
            ' Starts the exchange and returns an IAsyncResult immediately. The sMessage given here
            ' only goes out as input, and the callback fires when the reply is in. asyncState
            ' comes back on the IAsyncResult.
            Return MyBase.Channel.BeginFaktureNP_PopulateNalozi(FirmaID, SviNalozi, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndFaktureNP_PopulateNalozi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.EndFaktureNP_PopulateNalozi
            ' Must receive the IAsyncResult from BeginFaktureNP_PopulateNalozi. It blocks until
            ' the reply is in, rethrows any fault, and sets sMessage from the reply.
            Return MyBase.Channel.EndFaktureNP_PopulateNalozi(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Begin delegate for the event path. ClientBase supplies the array packed in
        ''' FaktureNP_PopulateNaloziAsync and its own callback and state, which must be passed on
        ''' unchanged so the completion can be matched to this call.
        ''' </summary>
        Private Function OnBeginFaktureNP_PopulateNalozi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Slots are read by fixed position (0 FirmaID, 1 SviNalozi, 2 sMessage), mirroring the
            ' order in which the Async overload packs them.
            Dim FirmaID As String = CType(inValues(0),String)
            ' CType unboxes the stored Boolean. A Nothing in this slot would convert to False
            ' rather than fail.
            Dim SviNalozi As Boolean = CType(inValues(1),Boolean)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginFaktureNP_PopulateNalozi(FirmaID, SviNalozi, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate: the two-element array it returns becomes e.Results, with the message first
        ''' and the DataSet second.
        ''' </summary>
        Private Function OnEndFaktureNP_PopulateNalozi(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            ' A fault from the call surfaces here as an exception, which ClientBase turns into
            ' e.Error.
            Dim retVal As System.Data.DataSet = Me.EndFaktureNP_PopulateNalozi(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises FaktureNP_PopulateNaloziCompleted only when a handler is attached; otherwise the
        ''' outcome is discarded.
        ''' </summary>
        Private Sub OnFaktureNP_PopulateNaloziCompleted(ByVal state As Object)
            If (Not (Me.FaktureNP_PopulateNaloziCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent FaktureNP_PopulateNaloziCompleted(Me, New FaktureNP_PopulateNaloziCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shortcut overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub FaktureNP_PopulateNaloziAsync(ByVal FirmaID As String, ByVal SviNalozi As Boolean, ByVal sMessage As String)
            Me.FaktureNP_PopulateNaloziAsync(FirmaID, SviNalozi, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Several calls may be in flight at once. A distinct userState is the only means the
        ''' handler has to tell which one completed.
        ''' </summary>
        Public Overloads Sub FaktureNP_PopulateNaloziAsync(ByVal FirmaID As String, ByVal SviNalozi As Boolean, ByVal sMessage As String, ByVal userState As Object)
            ' Same lazy caching as the other operations; one delegate triple per operation is
            ' created once and reused.
            If (Me.onBeginFaktureNP_PopulateNaloziDelegate Is Nothing) Then
                Me.onBeginFaktureNP_PopulateNaloziDelegate = AddressOf Me.OnBeginFaktureNP_PopulateNalozi
            End If
            If (Me.onEndFaktureNP_PopulateNaloziDelegate Is Nothing) Then
                Me.onEndFaktureNP_PopulateNaloziDelegate = AddressOf Me.OnEndFaktureNP_PopulateNalozi
            End If
            If (Me.onFaktureNP_PopulateNaloziCompletedDelegate Is Nothing) Then
                Me.onFaktureNP_PopulateNaloziCompletedDelegate = AddressOf Me.OnFaktureNP_PopulateNaloziCompleted
            End If
            ' The three-slot array must keep this order for OnBeginFaktureNP_PopulateNalozi to
            ' unpack it correctly.
            MyBase.InvokeAsync(Me.onBeginFaktureNP_PopulateNaloziDelegate, New Object() {FirmaID, SviNalozi, sMessage}, Me.onEndFaktureNP_PopulateNaloziDelegate, Me.onFaktureNP_PopulateNaloziCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form: sends seven inputs and returns the DataSet from the reply, with the
        ''' service's message written back into sMessage.
        ''' </summary>
        Public Function FaktureNP_PopulateGrid(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Jezik As String, ByVal SviNalozi As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.FaktureNP_PopulateGrid
            Return MyBase.Channel.FaktureNP_PopulateGrid(FirmaID, VN, Nalog, DatNalog, Jezik, SviNalozi, sMessage)
        End Function
        
        ''' <summary>
        ''' Advanced-only Begin member, intended for callers that manage their own IAsyncResult and
        ''' callback.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginFaktureNP_PopulateGrid(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Jezik As String, ByVal SviNalozi As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginFaktureNP_PopulateGrid
            ' Argument order to the channel follows the contract signature. sMessage is sent as
            ' given, and its reply value is read only by EndFaktureNP_PopulateGrid.
            Return MyBase.Channel.BeginFaktureNP_PopulateGrid(FirmaID, VN, Nalog, DatNalog, Jezik, SviNalozi, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndFaktureNP_PopulateGrid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.EndFaktureNP_PopulateGrid
            ' Blocks until the reply is in if called early, rethrows any fault, and fills sMessage
            ' from the reply.
            Return MyBase.Channel.EndFaktureNP_PopulateGrid(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the seven-slot array by position. For example, FaktureNP_PopulateGridAsync(f, v,
        ''' n, d, j, True, m) packs {f, v, n, d, j, True, m}, so index 3 yields the Date d, index 5
        ''' the Boolean True and index 6 the message m.
        ''' </summary>
        Private Function OnBeginFaktureNP_PopulateGrid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim Nalog As String = CType(inValues(2),String)
            ' CType on this slot expects a boxed Date. A value of another type in this slot would
            ' make the cast throw before any request is sent.
            Dim DatNalog As Date = CType(inValues(3),Date)
            Dim Jezik As String = CType(inValues(4),String)
            ' Index 5 carries SviNalozi. In FaktureNP_PopulateNalozi the same flag sits at index
            ' 1, so the positions differ per operation.
            Dim SviNalozi As Boolean = CType(inValues(5),Boolean)
            Dim sMessage As String = CType(inValues(6),String)
            Return Me.BeginFaktureNP_PopulateGrid(FirmaID, VN, Nalog, DatNalog, Jezik, SviNalozi, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate for FaktureNP_PopulateGrid. It returns {sMessage, DataSet} in that order as
        ''' the results of the completed event.
        ''' </summary>
        Private Function OnEndFaktureNP_PopulateGrid(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndFaktureNP_PopulateGrid(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback. It does nothing unless a handler is attached to
        ''' FaktureNP_PopulateGridCompleted.
        ''' </summary>
        Private Sub OnFaktureNP_PopulateGridCompleted(ByVal state As Object)
            If (Not (Me.FaktureNP_PopulateGridCompletedEvent) Is Nothing) Then
                ' Results is Nothing when e.Error is set, so a handler must check Error before
                ' reading the DataSet.
                Dim e As System.ServiceModel.ClientBase(Of ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent FaktureNP_PopulateGridCompleted(Me, New FaktureNP_PopulateGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, leaving e.UserState empty in the completed event.
        ''' </summary>
        Public Overloads Sub FaktureNP_PopulateGridAsync(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Jezik As String, ByVal SviNalozi As Boolean, ByVal sMessage As String)
            Me.FaktureNP_PopulateGridAsync(FirmaID, VN, Nalog, DatNalog, Jezik, SviNalozi, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' sMessage is ByVal here, so the reply's message is read from the completed event rather
        ''' than from this argument.
        ''' </summary>
        Public Overloads Sub FaktureNP_PopulateGridAsync(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Jezik As String, ByVal SviNalozi As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginFaktureNP_PopulateGridDelegate Is Nothing) Then
                Me.onBeginFaktureNP_PopulateGridDelegate = AddressOf Me.OnBeginFaktureNP_PopulateGrid
            End If
            If (Me.onEndFaktureNP_PopulateGridDelegate Is Nothing) Then
                Me.onEndFaktureNP_PopulateGridDelegate = AddressOf Me.OnEndFaktureNP_PopulateGrid
            End If
            If (Me.onFaktureNP_PopulateGridCompletedDelegate Is Nothing) Then
                Me.onFaktureNP_PopulateGridCompletedDelegate = AddressOf Me.OnFaktureNP_PopulateGridCompleted
            End If
            ' The slot order is FirmaID, VN, Nalog, DatNalog, Jezik, SviNalozi, sMessage and must
            ' stay in step with OnBeginFaktureNP_PopulateGrid.
            MyBase.InvokeAsync(Me.onBeginFaktureNP_PopulateGridDelegate, New Object() {FirmaID, VN, Nalog, DatNalog, Jezik, SviNalozi, sMessage}, Me.onEndFaktureNP_PopulateGridDelegate, Me.onFaktureNP_PopulateGridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form of FaktureNP_Knjizi. It returns a String from the reply and writes the
        ''' service's message back into sMessage.
        ''' </summary>
        Public Function FaktureNP_Knjizi(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Jezik As String, ByRef sMessage As String) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.FaktureNP_Knjizi
            ' Faults reach the caller as exceptions. Both the return value and sMessage come from
            ' the same reply.
            Return MyBase.Channel.FaktureNP_Knjizi(FirmaID, VN, Nalog, DatNalog, Jezik, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginFaktureNP_Knjizi(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Jezik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginFaktureNP_Knjizi
            ' Starts the call without waiting. The result and updated message are obtained only
            ' through EndFaktureNP_Knjizi.
            Return MyBase.Channel.BeginFaktureNP_Knjizi(FirmaID, VN, Nalog, DatNalog, Jezik, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndFaktureNP_Knjizi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.EndFaktureNP_Knjizi
            ' Returns the String result and sets sMessage from the reply. It rethrows any fault
            ' raised by the call.
            Return MyBase.Channel.EndFaktureNP_Knjizi(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Six slots, unpacked in order: FirmaID, VN, Nalog, DatNalog, Jezik, sMessage. There is no
        ''' Boolean slot, unlike FaktureNP_PopulateGrid.
        ''' </summary>
        Private Function OnBeginFaktureNP_Knjizi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim Nalog As String = CType(inValues(2),String)
            ' DatNalog sits at index 3 here as in FaktureNP_PopulateGrid, but sMessage moves to
            ' index 5.
            Dim DatNalog As Date = CType(inValues(3),Date)
            Dim Jezik As String = CType(inValues(4),String)
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginFaktureNP_Knjizi(FirmaID, VN, Nalog, DatNalog, Jezik, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate. The array {sMessage, String result} becomes e.Results, with the message at
        ''' index 0.
        ''' </summary>
        Private Function OnEndFaktureNP_Knjizi(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As String = Me.EndFaktureNP_Knjizi(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback for FaktureNP_Knjizi. Nothing is raised when no handler is
        ''' subscribed.
        ''' </summary>
        Private Sub OnFaktureNP_KnjiziCompleted(ByVal state As Object)
            If (Not (Me.FaktureNP_KnjiziCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent FaktureNP_KnjiziCompleted(Me, New FaktureNP_KnjiziCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that starts FaktureNP_Knjizi with no userState.
        ''' </summary>
        Public Overloads Sub FaktureNP_KnjiziAsync(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Jezik As String, ByVal sMessage As String)
            Me.FaktureNP_KnjiziAsync(FirmaID, VN, Nalog, DatNalog, Jezik, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates and caches the three delegates, then hands off to ClientBase.InvokeAsync
        ''' and returns immediately.
        ''' </summary>
        Public Overloads Sub FaktureNP_KnjiziAsync(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Jezik As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginFaktureNP_KnjiziDelegate Is Nothing) Then
                Me.onBeginFaktureNP_KnjiziDelegate = AddressOf Me.OnBeginFaktureNP_Knjizi
            End If
            If (Me.onEndFaktureNP_KnjiziDelegate Is Nothing) Then
                Me.onEndFaktureNP_KnjiziDelegate = AddressOf Me.OnEndFaktureNP_Knjizi
            End If
            If (Me.onFaktureNP_KnjiziCompletedDelegate Is Nothing) Then
                Me.onFaktureNP_KnjiziCompletedDelegate = AddressOf Me.OnFaktureNP_KnjiziCompleted
            End If
            ' The array is packed in the same order OnBeginFaktureNP_Knjizi reads it; inserting a
            ' parameter means updating both places.
            MyBase.InvokeAsync(Me.onBeginFaktureNP_KnjiziDelegate, New Object() {FirmaID, VN, Nalog, DatNalog, Jezik, sMessage}, Me.onEndFaktureNP_KnjiziDelegate, Me.onFaktureNP_KnjiziCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form: takes an Integer ZagID, returns the reply's DataSet and writes the
        ''' service's message into sMessage.
        ''' </summary>
        Public Function FaktureNP_PopulateUplate(ByVal FirmaID As String, ByVal Jezik As String, ByVal ZagID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.FaktureNP_PopulateUplate
            Return MyBase.Channel.FaktureNP_PopulateUplate(FirmaID, Jezik, ZagID, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginFaktureNP_PopulateUplate(ByVal FirmaID As String, ByVal Jezik As String, ByVal ZagID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginFaktureNP_PopulateUplate
            ' Starts the exchange. The callback and asyncState are handed to the channel and come
            ' back through the IAsyncResult.
            Return MyBase.Channel.BeginFaktureNP_PopulateUplate(FirmaID, Jezik, ZagID, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndFaktureNP_PopulateUplate(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.EndFaktureNP_PopulateUplate
            ' Completes the call begun by BeginFaktureNP_PopulateUplate, rethrowing faults and
            ' filling sMessage.
            Return MyBase.Channel.EndFaktureNP_PopulateUplate(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks four slots in order: FirmaID, Jezik, ZagID, sMessage.
        ''' </summary>
        Private Function OnBeginFaktureNP_PopulateUplate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Jezik As String = CType(inValues(1),String)
            ' ZagID is boxed as Integer by the Async overload, so CType unboxes it directly.
            Dim ZagID As Integer = CType(inValues(2),Integer)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginFaktureNP_PopulateUplate(FirmaID, Jezik, ZagID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate. It returns {sMessage, DataSet} as the completed event's results.
        ''' </summary>
        Private Function OnEndFaktureNP_PopulateUplate(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndFaktureNP_PopulateUplate(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises FaktureNP_PopulateUplateCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnFaktureNP_PopulateUplateCompleted(ByVal state As Object)
            If (Not (Me.FaktureNP_PopulateUplateCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent FaktureNP_PopulateUplateCompleted(Me, New FaktureNP_PopulateUplateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with Nothing as userState.
        ''' </summary>
        Public Overloads Sub FaktureNP_PopulateUplateAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal ZagID As Integer, ByVal sMessage As String)
            Me.FaktureNP_PopulateUplateAsync(FirmaID, Jezik, ZagID, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub FaktureNP_PopulateUplateAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal ZagID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginFaktureNP_PopulateUplateDelegate Is Nothing) Then
                Me.onBeginFaktureNP_PopulateUplateDelegate = AddressOf Me.OnBeginFaktureNP_PopulateUplate
            End If
            If (Me.onEndFaktureNP_PopulateUplateDelegate Is Nothing) Then
                Me.onEndFaktureNP_PopulateUplateDelegate = AddressOf Me.OnEndFaktureNP_PopulateUplate
            End If
            If (Me.onFaktureNP_PopulateUplateCompletedDelegate Is Nothing) Then
                Me.onFaktureNP_PopulateUplateCompletedDelegate = AddressOf Me.OnFaktureNP_PopulateUplateCompleted
            End If
            ' The array order FirmaID, Jezik, ZagID, sMessage must match
            ' OnBeginFaktureNP_PopulateUplate's indices 0 to 3.
            MyBase.InvokeAsync(Me.onBeginFaktureNP_PopulateUplateDelegate, New Object() {FirmaID, Jezik, ZagID, sMessage}, Me.onEndFaktureNP_PopulateUplateDelegate, Me.onFaktureNP_PopulateUplateCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form: sends DSNP with the ZagID, returns a String from the reply and writes the
        ''' message into sMessage.
        ''' </summary>
        Public Function FaktureNP_SnimiNP(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DSNP As System.Data.DataSet, ByRef sMessage As String) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.FaktureNP_SnimiNP
            Return MyBase.Channel.FaktureNP_SnimiNP(FirmaID, ZagID, DSNP, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginFaktureNP_SnimiNP(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DSNP As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginFaktureNP_SnimiNP
            ' The DataSet is serialized when the request is sent by this Begin call. sMessage is
            ' an input here and is read back only in End.
            Return MyBase.Channel.BeginFaktureNP_SnimiNP(FirmaID, ZagID, DSNP, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndFaktureNP_SnimiNP(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.EndFaktureNP_SnimiNP
            ' Returns the String result, sets sMessage, and rethrows any fault from the call.
            Return MyBase.Channel.EndFaktureNP_SnimiNP(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks four slots: FirmaID, ZagID, DSNP, sMessage.
        ''' </summary>
        Private Function OnBeginFaktureNP_SnimiNP(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            ' The cast returns the same DataSet instance that was packed in
            ' FaktureNP_SnimiNPAsync; no copy is made at this step.
            Dim DSNP As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginFaktureNP_SnimiNP(FirmaID, ZagID, DSNP, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate. It packs {sMessage, String result} for the completed event.
        ''' </summary>
        Private Function OnEndFaktureNP_SnimiNP(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As String = Me.EndFaktureNP_SnimiNP(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback. The outcome is lost if no handler is subscribed to
        ''' FaktureNP_SnimiNPCompleted.
        ''' </summary>
        Private Sub OnFaktureNP_SnimiNPCompleted(ByVal state As Object)
            If (Not (Me.FaktureNP_SnimiNPCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent FaktureNP_SnimiNPCompleted(Me, New FaktureNP_SnimiNPCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub FaktureNP_SnimiNPAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DSNP As System.Data.DataSet, ByVal sMessage As String)
            Me.FaktureNP_SnimiNPAsync(FirmaID, ZagID, DSNP, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub FaktureNP_SnimiNPAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DSNP As System.Data.DataSet, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginFaktureNP_SnimiNPDelegate Is Nothing) Then
                Me.onBeginFaktureNP_SnimiNPDelegate = AddressOf Me.OnBeginFaktureNP_SnimiNP
            End If
            If (Me.onEndFaktureNP_SnimiNPDelegate Is Nothing) Then
                Me.onEndFaktureNP_SnimiNPDelegate = AddressOf Me.OnEndFaktureNP_SnimiNP
            End If
            If (Me.onFaktureNP_SnimiNPCompletedDelegate Is Nothing) Then
                Me.onFaktureNP_SnimiNPCompletedDelegate = AddressOf Me.OnFaktureNP_SnimiNPCompleted
            End If
            ' Order FirmaID, ZagID, DSNP, sMessage matches the indices OnBeginFaktureNP_SnimiNP
            ' reads.
            MyBase.InvokeAsync(Me.onBeginFaktureNP_SnimiNPDelegate, New Object() {FirmaID, ZagID, DSNP, sMessage}, Me.onEndFaktureNP_SnimiNPDelegate, Me.onFaktureNP_SnimiNPCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form: sends the DSSource DataSet and two Short values, and returns the reply's
        ''' DataSet with the message written into sMessage.
        ''' </summary>
        Public Function PrintLabele_Cjenovnik(ByVal FirmaID As String, ByVal DSSource As System.Data.DataSet, ByVal Sklad As Short, ByVal VS As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.PrintLabele_Cjenovnik
            Return MyBase.Channel.PrintLabele_Cjenovnik(FirmaID, DSSource, Sklad, VS, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginPrintLabele_Cjenovnik(ByVal FirmaID As String, ByVal DSSource As System.Data.DataSet, ByVal Sklad As Short, ByVal VS As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPrintLabele_Cjenovnik
            ' Starts the call. The reply's DataSet and message are available only through
            ' EndPrintLabele_Cjenovnik.
            Return MyBase.Channel.BeginPrintLabele_Cjenovnik(FirmaID, DSSource, Sklad, VS, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndPrintLabele_Cjenovnik(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPrintLabele_Cjenovnik
            ' Completes the call, rethrowing any fault and setting sMessage from the reply.
            Return MyBase.Channel.EndPrintLabele_Cjenovnik(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks five slots: FirmaID, DSSource, Sklad, VS, sMessage.
        ''' </summary>
        Private Function OnBeginPrintLabele_Cjenovnik(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim DSSource As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            ' Sklad and VS are boxed as Short by the Async overload, so both casts unbox without
            ' conversion.
            Dim Sklad As Short = CType(inValues(2),Short)
            Dim VS As Short = CType(inValues(3),Short)
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginPrintLabele_Cjenovnik(FirmaID, DSSource, Sklad, VS, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate. It returns {sMessage, DataSet} in that order as e.Results.
        ''' </summary>
        Private Function OnEndPrintLabele_Cjenovnik(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndPrintLabele_Cjenovnik(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PrintLabele_CjenovnikCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnPrintLabele_CjenovnikCompleted(ByVal state As Object)
            If (Not (Me.PrintLabele_CjenovnikCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrintLabele_CjenovnikCompleted(Me, New PrintLabele_CjenovnikCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with Nothing as userState.
        ''' </summary>
        Public Overloads Sub PrintLabele_CjenovnikAsync(ByVal FirmaID As String, ByVal DSSource As System.Data.DataSet, ByVal Sklad As Short, ByVal VS As Short, ByVal sMessage As String)
            Me.PrintLabele_CjenovnikAsync(FirmaID, DSSource, Sklad, VS, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub PrintLabele_CjenovnikAsync(ByVal FirmaID As String, ByVal DSSource As System.Data.DataSet, ByVal Sklad As Short, ByVal VS As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPrintLabele_CjenovnikDelegate Is Nothing) Then
                Me.onBeginPrintLabele_CjenovnikDelegate = AddressOf Me.OnBeginPrintLabele_Cjenovnik
            End If
            If (Me.onEndPrintLabele_CjenovnikDelegate Is Nothing) Then
                Me.onEndPrintLabele_CjenovnikDelegate = AddressOf Me.OnEndPrintLabele_Cjenovnik
            End If
            If (Me.onPrintLabele_CjenovnikCompletedDelegate Is Nothing) Then
                Me.onPrintLabele_CjenovnikCompletedDelegate = AddressOf Me.OnPrintLabele_CjenovnikCompleted
            End If
            ' Packs the five arguments in the order OnBeginPrintLabele_Cjenovnik unpacks them.
            MyBase.InvokeAsync(Me.onBeginPrintLabele_CjenovnikDelegate, New Object() {FirmaID, DSSource, Sklad, VS, sMessage}, Me.onEndPrintLabele_CjenovnikDelegate, Me.onPrintLabele_CjenovnikCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with no return value and no sMessage. Success is signalled only by the
        ''' absence of an exception.
        ''' </summary>
        Public Sub Fakture_IzmjenaPrimaoca(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal noviPrimalac As String, ByVal noviOpis As String) Implements LineWin.CloudRMServisi.ICloudRMServisi.Fakture_IzmjenaPrimaoca
            MyBase.Channel.Fakture_IzmjenaPrimaoca(FirmaID, uZagID, noviPrimalac, noviOpis)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginFakture_IzmjenaPrimaoca(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal noviPrimalac As String, ByVal noviOpis As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginFakture_IzmjenaPrimaoca
            ' Starts the call. The IAsyncResult carries the callback and asyncState back to the
            ' caller.
            Return MyBase.Channel.BeginFakture_IzmjenaPrimaoca(FirmaID, uZagID, noviPrimalac, noviOpis, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Sub EndFakture_IzmjenaPrimaoca(ByVal result As System.IAsyncResult) Implements LineWin.CloudRMServisi.ICloudRMServisi.EndFakture_IzmjenaPrimaoca
            ' Only waits for the call to finish and rethrows any fault. There is no result or
            ' message to read.
            MyBase.Channel.EndFakture_IzmjenaPrimaoca(result)
        End Sub
        
    End Class
    
End Namespace
