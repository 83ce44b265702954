' Exposes remote service operations through the WCF client channel in three calling styles each: a
' blocking call that forwards straight to MyBase.Channel, a Begin/End pair following the
' IAsyncResult pattern, and an event-based ...Async method. The event-based path runs in a fixed
' order. ...Async lazily caches three delegates and hands them, with a packed argument array, to
' ClientBase.InvokeAsync. InvokeAsync then calls the OnBegin helper, which unpacks the array and
' calls Begin, then the OnEnd helper, which calls End and packs the outputs into an object array,
' then the On...Completed helper, which raises the matching event with those outputs. The delegate
' fields and events belong to the partial class and are shared with its other files, and each
' operation's delegates are built once per client instance. For operations with a ByRef sMessage,
' the async path delivers the service's message only inside the results array, placed ahead of the
' return value.
Namespace CloudGK

    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements LineWin.CloudGK.ICloudGK

        ''' <summary>
        ''' Starts UF_Brisi without blocking, routing through the OnBeginUF_Brisi, OnEndUF_Brisi and
        ''' OnUF_BrisiCompleted members of this partial class.
        ''' </summary>
        Public Overloads Sub UF_BrisiAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            ' Each delegate is created only on first use and then kept in its field, so later
            ' calls on the same client reuse the same instances instead of allocating new ones.
            If (Me.onBeginUF_BrisiDelegate Is Nothing) Then
                Me.onBeginUF_BrisiDelegate = AddressOf Me.OnBeginUF_Brisi
            End If
            If (Me.onEndUF_BrisiDelegate Is Nothing) Then
                Me.onEndUF_BrisiDelegate = AddressOf Me.OnEndUF_Brisi
            End If
            If (Me.onUF_BrisiCompletedDelegate Is Nothing) Then
                Me.onUF_BrisiCompletedDelegate = AddressOf Me.OnUF_BrisiCompleted
            End If
            ' The order {FirmaID, ZagID} is the contract with OnBeginUF_Brisi, which reads the
            ' values back by position. userState is handed back on the completion event args,
            ' which lets a handler tell overlapping calls apart.
            MyBase.InvokeAsync(Me.onBeginUF_BrisiDelegate, New Object() {FirmaID, ZagID}, Me.onEndUF_BrisiDelegate, Me.onUF_BrisiCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Blocks until the service replies. Because sMessage is ByRef, the message returned by the
        ''' service is written back into the caller's variable, while the DataSet comes back as the
        ''' return value.
        ''' </summary>
        Public Function UF_Load(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.UF_Load
            Return MyBase.Channel.UF_Load(FirmaID, ZagID, sMessage)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUF_Load(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginUF_Load
            ' Returns at once without waiting for the reply. The sMessage passed here is only sent
            ' with the request; the message in the reply is read out later through EndUF_Load.
            Return MyBase.Channel.BeginUF_Load(FirmaID, ZagID, sMessage, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUF_Load(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndUF_Load
            ' Must be called with the IAsyncResult that BeginUF_Load returned. It blocks if the
            ' reply has not yet arrived, rethrows any failure of the call, and fills sMessage with
            ' the returned message.
            Return MyBase.Channel.EndUF_Load(sMessage, result)
        End Function

        ''' <summary>
        ''' InvokeAsync calls this with the array built in UF_LoadAsync, and indexes 0, 1 and 2 must
        ''' hold FirmaID, ZagID and sMessage in that order. For example, {"F1", 7, "x"} yields
        ''' FirmaID "F1", ZagID 7 and sMessage "x". A boxed String placed at index 1 would instead
        ''' go through a string-to-Integer conversion.
        ''' </summary>
        Private Function OnBeginUF_Load(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginUF_Load(FirmaID, ZagID, sMessage, callback, asyncState)
        End Function

        Private Function OnEndUF_Load(ByVal result As System.IAsyncResult) As Object()
            ' sMessage gets its starting value from GetDefaultValueForInitialization and is then
            ' overwritten by EndUF_Load through its ByRef parameter, so the starting value never
            ' reaches the results.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndUF_Load(sMessage, result)
            ' The results put the message first and the DataSet second, so any reader of e.Results
            ' must take index 0 as the message and index 1 as the DataSet.
            Return New Object() {sMessage, retVal}
        End Function

        ''' <summary>
        ''' Runs once InvokeAsync has finished the call, with state holding its
        ''' InvokeAsyncCompletedEventArgs. The Nothing check skips the cast and the new args object
        ''' when no handler is attached to receive them.
        ''' </summary>
        Private Sub OnUF_LoadCompleted(ByVal state As Object)
            If (Not (Me.UF_LoadCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                ' When the call failed, Error is set and Results is not filled, and Cancelled
                ' reports a cancelled call, so handlers need to check these before reading any
                ' results.
                RaiseEvent UF_LoadCompleted(Me, New UF_LoadCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' This overload passes userState as Nothing, so handlers cannot use e.UserState to match
        ''' overlapping UF_Load calls.
        ''' </summary>
        Public Sub UF_LoadAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal sMessage As String)
            Me.UF_LoadAsync(FirmaID, ZagID, sMessage, Nothing)
        End Sub

        ''' <summary>
        ''' sMessage is taken ByVal here because it is only sent with the request. The message in
        ''' the reply reaches the caller as the first entry of the completion results, not through
        ''' this argument.
        ''' </summary>
        Public Sub UF_LoadAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginUF_LoadDelegate Is Nothing) Then
                Me.onBeginUF_LoadDelegate = AddressOf Me.OnBeginUF_Load
            End If
            If (Me.onEndUF_LoadDelegate Is Nothing) Then
                Me.onEndUF_LoadDelegate = AddressOf Me.OnEndUF_Load
            End If
            If (Me.onUF_LoadCompletedDelegate Is Nothing) Then
                Me.onUF_LoadCompletedDelegate = AddressOf Me.OnUF_LoadCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginUF_LoadDelegate, New Object() {FirmaID, ZagID, sMessage}, Me.onEndUF_LoadDelegate, Me.onUF_LoadCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Blocks on the channel, so any communication failure or service fault is thrown straight
        ''' to the caller.
        ''' </summary>
        Public Function UF_PovratNalogaGrid(ByVal FirmaID As String, ByVal xPeriod As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.UF_PovratNalogaGrid
            Return MyBase.Channel.UF_PovratNalogaGrid(FirmaID, xPeriod)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUF_PovratNalogaGrid(ByVal FirmaID As String, ByVal xPeriod As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginUF_PovratNalogaGrid
            Return MyBase.Channel.BeginUF_PovratNalogaGrid(FirmaID, xPeriod, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUF_PovratNalogaGrid(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndUF_PovratNalogaGrid
            Return MyBase.Channel.EndUF_PovratNalogaGrid(result)
        End Function

        ''' <summary>
        ''' Unpacks the two-entry array from UF_PovratNalogaGridAsync by position: index 0 is
        ''' FirmaID and index 1 is xPeriod. Both are strings, so swapping them would pass every cast
        ''' and silently send each value to the wrong parameter.
        ''' </summary>
        Private Function OnBeginUF_PovratNalogaGrid(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xPeriod As String = CType(inValues(1),String)
            Return Me.BeginUF_PovratNalogaGrid(FirmaID, xPeriod, callback, asyncState)
        End Function

        ''' <summary>
        ''' With no ByRef parameters, the results array holds only the DataSet, at index 0.
        ''' </summary>
        Private Function OnEndUF_PovratNalogaGrid(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndUF_PovratNalogaGrid(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Raises UF_PovratNalogaGridCompleted only when a handler is attached, wrapping the
        ''' results, error, cancellation flag and userState of the finished call.
        ''' </summary>
        Private Sub OnUF_PovratNalogaGridCompleted(ByVal state As Object)
            If (Not (Me.UF_PovratNalogaGridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent UF_PovratNalogaGridCompleted(Me, New UF_PovratNalogaGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Starts the call with userState set to Nothing.
        ''' </summary>
        Public Sub UF_PovratNalogaGridAsync(ByVal FirmaID As String, ByVal xPeriod As String)
            Me.UF_PovratNalogaGridAsync(FirmaID, xPeriod, Nothing)
        End Sub

        Public Sub UF_PovratNalogaGridAsync(ByVal FirmaID As String, ByVal xPeriod As String, ByVal userState As Object)
            If (Me.onBeginUF_PovratNalogaGridDelegate Is Nothing) Then
                Me.onBeginUF_PovratNalogaGridDelegate = AddressOf Me.OnBeginUF_PovratNalogaGrid
            End If
            If (Me.onEndUF_PovratNalogaGridDelegate Is Nothing) Then
                Me.onEndUF_PovratNalogaGridDelegate = AddressOf Me.OnEndUF_PovratNalogaGrid
            End If
            If (Me.onUF_PovratNalogaGridCompletedDelegate Is Nothing) Then
                Me.onUF_PovratNalogaGridCompletedDelegate = AddressOf Me.OnUF_PovratNalogaGridCompleted
            End If
            ' The array {FirmaID, xPeriod} must keep the order that OnBeginUF_PovratNalogaGrid
            ' reads.
            MyBase.InvokeAsync(Me.onBeginUF_PovratNalogaGridDelegate, New Object() {FirmaID, xPeriod}, Me.onEndUF_PovratNalogaGridDelegate, Me.onUF_PovratNalogaGridCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Sends KontoPretPorez for FirmaID and returns the service's string reply as it arrives,
        ''' without inspecting it.
        ''' </summary>
        Public Function UF_KontoPretPorez_Snimi(ByVal FirmaID As String, ByVal KontoPretPorez As String) As String Implements LineWin.CloudGK.ICloudGK.UF_KontoPretPorez_Snimi
            Return MyBase.Channel.UF_KontoPretPorez_Snimi(FirmaID, KontoPretPorez)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUF_KontoPretPorez_Snimi(ByVal FirmaID As String, ByVal KontoPretPorez As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginUF_KontoPretPorez_Snimi
            Return MyBase.Channel.BeginUF_KontoPretPorez_Snimi(FirmaID, KontoPretPorez, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUF_KontoPretPorez_Snimi(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndUF_KontoPretPorez_Snimi
            Return MyBase.Channel.EndUF_KontoPretPorez_Snimi(result)
        End Function

        ''' <summary>
        ''' Both entries are strings, so the order FirmaID then KontoPretPorez set in
        ''' UF_KontoPretPorez_SnimiAsync must match this one exactly; a swap would go unnoticed at
        ''' run time.
        ''' </summary>
        Private Function OnBeginUF_KontoPretPorez_Snimi(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim KontoPretPorez As String = CType(inValues(1),String)
            Return Me.BeginUF_KontoPretPorez_Snimi(FirmaID, KontoPretPorez, callback, asyncState)
        End Function

        ''' <summary>
        ''' The string reply becomes the only results entry, at index 0.
        ''' </summary>
        Private Function OnEndUF_KontoPretPorez_Snimi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndUF_KontoPretPorez_Snimi(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Raises UF_KontoPretPorez_SnimiCompleted only if a handler is attached. The reply string
        ''' sits in the results, unless Error or Cancelled is set.
        ''' </summary>
        Private Sub OnUF_KontoPretPorez_SnimiCompleted(ByVal state As Object)
            If (Not (Me.UF_KontoPretPorez_SnimiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent UF_KontoPretPorez_SnimiCompleted(Me, New UF_KontoPretPorez_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Starts the call with userState set to Nothing.
        ''' </summary>
        Public Sub UF_KontoPretPorez_SnimiAsync(ByVal FirmaID As String, ByVal KontoPretPorez As String)
            Me.UF_KontoPretPorez_SnimiAsync(FirmaID, KontoPretPorez, Nothing)
        End Sub

        Public Sub UF_KontoPretPorez_SnimiAsync(ByVal FirmaID As String, ByVal KontoPretPorez As String, ByVal userState As Object)
            If (Me.onBeginUF_KontoPretPorez_SnimiDelegate Is Nothing) Then
                Me.onBeginUF_KontoPretPorez_SnimiDelegate = AddressOf Me.OnBeginUF_KontoPretPorez_Snimi
            End If
            If (Me.onEndUF_KontoPretPorez_SnimiDelegate Is Nothing) Then
                Me.onEndUF_KontoPretPorez_SnimiDelegate = AddressOf Me.OnEndUF_KontoPretPorez_Snimi
            End If
            If (Me.onUF_KontoPretPorez_SnimiCompletedDelegate Is Nothing) Then
                Me.onUF_KontoPretPorez_SnimiCompletedDelegate = AddressOf Me.OnUF_KontoPretPorez_SnimiCompleted
            End If
            ' Packs FirmaID at index 0 and KontoPretPorez at index 1, the positions
            ' OnBeginUF_KontoPretPorez_Snimi reads.
            MyBase.InvokeAsync(Me.onBeginUF_KontoPretPorez_SnimiDelegate, New Object() {FirmaID, KontoPretPorez}, Me.onEndUF_KontoPretPorez_SnimiDelegate, Me.onUF_KontoPretPorez_SnimiCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Takes only FirmaID and returns the service's string reply.
        ''' </summary>
        Public Function UF_KontoPretPorez_Load(ByVal FirmaID As String) As String Implements LineWin.CloudGK.ICloudGK.UF_KontoPretPorez_Load
            Return MyBase.Channel.UF_KontoPretPorez_Load(FirmaID)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUF_KontoPretPorez_Load(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginUF_KontoPretPorez_Load
            Return MyBase.Channel.BeginUF_KontoPretPorez_Load(FirmaID, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUF_KontoPretPorez_Load(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndUF_KontoPretPorez_Load
            Return MyBase.Channel.EndUF_KontoPretPorez_Load(result)
        End Function

        ''' <summary>
        ''' The array is a single entry, and only index 0 is read, so UF_KontoPretPorez_LoadAsync
        ''' must put FirmaID there.
        ''' </summary>
        Private Function OnBeginUF_KontoPretPorez_Load(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginUF_KontoPretPorez_Load(FirmaID, callback, asyncState)
        End Function

        ''' <summary>
        ''' The string reply is the single results entry.
        ''' </summary>
        Private Function OnEndUF_KontoPretPorez_Load(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndUF_KontoPretPorez_Load(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Raises UF_KontoPretPorez_LoadCompleted only if a handler is attached.
        ''' </summary>
        Private Sub OnUF_KontoPretPorez_LoadCompleted(ByVal state As Object)
            If (Not (Me.UF_KontoPretPorez_LoadCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent UF_KontoPretPorez_LoadCompleted(Me, New UF_KontoPretPorez_LoadCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Starts the call with userState set to Nothing.
        ''' </summary>
        Public Sub UF_KontoPretPorez_LoadAsync(ByVal FirmaID As String)
            Me.UF_KontoPretPorez_LoadAsync(FirmaID, Nothing)
        End Sub

        Public Sub UF_KontoPretPorez_LoadAsync(ByVal FirmaID As String, ByVal userState As Object)
            If (Me.onBeginUF_KontoPretPorez_LoadDelegate Is Nothing) Then
                Me.onBeginUF_KontoPretPorez_LoadDelegate = AddressOf Me.OnBeginUF_KontoPretPorez_Load
            End If
            If (Me.onEndUF_KontoPretPorez_LoadDelegate Is Nothing) Then
                Me.onEndUF_KontoPretPorez_LoadDelegate = AddressOf Me.OnEndUF_KontoPretPorez_Load
            End If
            If (Me.onUF_KontoPretPorez_LoadCompletedDelegate Is Nothing) Then
                Me.onUF_KontoPretPorez_LoadCompletedDelegate = AddressOf Me.OnUF_KontoPretPorez_LoadCompleted
            End If
            ' FirmaID is wrapped in a one-element array because InvokeAsync always takes the
            ' arguments as an object array, even when there is only one.
            MyBase.InvokeAsync(Me.onBeginUF_KontoPretPorez_LoadDelegate, New Object() {FirmaID}, Me.onEndUF_KontoPretPorez_LoadDelegate, Me.onUF_KontoPretPorez_LoadCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Passes both dates and the WithDatDok flag to the service as given and returns its string
        ''' reply.
        ''' </summary>
        Public Function GK_PromjeniDatumNalogaDokumentaPS(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal NoviDatum As Date, ByVal WithDatDok As Boolean) As String Implements LineWin.CloudGK.ICloudGK.GK_PromjeniDatumNalogaDokumentaPS
            Return MyBase.Channel.GK_PromjeniDatumNalogaDokumentaPS(Firma, VN, Nalog, DatNalog, NoviDatum, WithDatDok)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGK_PromjeniDatumNalogaDokumentaPS(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal NoviDatum As Date, ByVal WithDatDok As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGK_PromjeniDatumNalogaDokumentaPS
            Return MyBase.Channel.BeginGK_PromjeniDatumNalogaDokumentaPS(Firma, VN, Nalog, DatNalog, NoviDatum, WithDatDok, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGK_PromjeniDatumNalogaDokumentaPS(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndGK_PromjeniDatumNalogaDokumentaPS
            Return MyBase.Channel.EndGK_PromjeniDatumNalogaDokumentaPS(result)
        End Function

        ''' <summary>
        ''' Reads six positional entries: 0 Firma, 1 VN, 2 Nalog, 3 DatNalog, 4 NoviDatum, 5
        ''' WithDatDok. Indexes 3 and 4 both hold Dates, so swapping them passes every cast and
        ''' sends the two dates reversed. A boxed Boolean at index 3, by contrast, would throw
        ''' InvalidCastException when cast to Date.
        ''' </summary>
        Private Function OnBeginGK_PromjeniDatumNalogaDokumentaPS(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim Nalog As String = CType(inValues(2),String)
            Dim DatNalog As Date = CType(inValues(3),Date)
            Dim NoviDatum As Date = CType(inValues(4),Date)
            Dim WithDatDok As Boolean = CType(inValues(5),Boolean)
            Return Me.BeginGK_PromjeniDatumNalogaDokumentaPS(Firma, VN, Nalog, DatNalog, NoviDatum, WithDatDok, callback, asyncState)
        End Function

        ''' <summary>
        ''' The string reply is the single results entry, at index 0.
        ''' </summary>
        Private Function OnEndGK_PromjeniDatumNalogaDokumentaPS(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndGK_PromjeniDatumNalogaDokumentaPS(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Raises GK_PromjeniDatumNalogaDokumentaPSCompleted only if a handler is attached.
        ''' </summary>
        Private Sub OnGK_PromjeniDatumNalogaDokumentaPSCompleted(ByVal state As Object)
            If (Not (Me.GK_PromjeniDatumNalogaDokumentaPSCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent GK_PromjeniDatumNalogaDokumentaPSCompleted(Me, New GK_PromjeniDatumNalogaDokumentaPSCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Starts the call with userState set to Nothing.
        ''' </summary>
        Public Sub GK_PromjeniDatumNalogaDokumentaPSAsync(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal NoviDatum As Date, ByVal WithDatDok As Boolean)
            Me.GK_PromjeniDatumNalogaDokumentaPSAsync(Firma, VN, Nalog, DatNalog, NoviDatum, WithDatDok, Nothing)
        End Sub

        Public Sub GK_PromjeniDatumNalogaDokumentaPSAsync(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal NoviDatum As Date, ByVal WithDatDok As Boolean, ByVal userState As Object)
            If (Me.onBeginGK_PromjeniDatumNalogaDokumentaPSDelegate Is Nothing) Then
                Me.onBeginGK_PromjeniDatumNalogaDokumentaPSDelegate = AddressOf Me.OnBeginGK_PromjeniDatumNalogaDokumentaPS
            End If
            If (Me.onEndGK_PromjeniDatumNalogaDokumentaPSDelegate Is Nothing) Then
                Me.onEndGK_PromjeniDatumNalogaDokumentaPSDelegate = AddressOf Me.OnEndGK_PromjeniDatumNalogaDokumentaPS
            End If
            If (Me.onGK_PromjeniDatumNalogaDokumentaPSCompletedDelegate Is Nothing) Then
                Me.onGK_PromjeniDatumNalogaDokumentaPSCompletedDelegate = AddressOf Me.OnGK_PromjeniDatumNalogaDokumentaPSCompleted
            End If
            ' The Date and Boolean values are boxed into this array and unboxed again by the casts
            ' in OnBeginGK_PromjeniDatumNalogaDokumentaPS, so the element order here must match
            ' the indexes read there.
            MyBase.InvokeAsync(Me.onBeginGK_PromjeniDatumNalogaDokumentaPSDelegate, New Object() {Firma, VN, Nalog, DatNalog, NoviDatum, WithDatDok}, Me.onEndGK_PromjeniDatumNalogaDokumentaPSDelegate, Me.onGK_PromjeniDatumNalogaDokumentaPSCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Returns the reply as a raw byte array. Nothing here interprets the bytes; that is left
        ''' to the caller.
        ''' </summary>
        Public Function Stalna_ExportXML(ByVal FirmaID As String) As Byte() Implements LineWin.CloudGK.ICloudGK.Stalna_ExportXML
            Return MyBase.Channel.Stalna_ExportXML(FirmaID)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginStalna_ExportXML(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginStalna_ExportXML
            Return MyBase.Channel.BeginStalna_ExportXML(FirmaID, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndStalna_ExportXML(ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudGK.ICloudGK.EndStalna_ExportXML
            Return MyBase.Channel.EndStalna_ExportXML(result)
        End Function

        ''' <summary>
        ''' Reads FirmaID from index 0, the only entry that Stalna_ExportXMLAsync packs.
        ''' </summary>
        Private Function OnBeginStalna_ExportXML(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginStalna_ExportXML(FirmaID, callback, asyncState)
        End Function

        ''' <summary>
        ''' The array stores a reference to the returned byte array, not a copy of its bytes, so a
        ''' handler receives the same array object that EndStalna_ExportXML returned.
        ''' </summary>
        Private Function OnEndStalna_ExportXML(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Byte() = Me.EndStalna_ExportXML(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Raises Stalna_ExportXMLCompleted only if a handler is attached.
        ''' </summary>
        Private Sub OnStalna_ExportXMLCompleted(ByVal state As Object)
            If (Not (Me.Stalna_ExportXMLCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Stalna_ExportXMLCompleted(Me, New Stalna_ExportXMLCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Starts the call with userState set to Nothing.
        ''' </summary>
        Public Sub Stalna_ExportXMLAsync(ByVal FirmaID As String)
            Me.Stalna_ExportXMLAsync(FirmaID, Nothing)
        End Sub

        Public Sub Stalna_ExportXMLAsync(ByVal FirmaID As String, ByVal userState As Object)
            If (Me.onBeginStalna_ExportXMLDelegate Is Nothing) Then
                Me.onBeginStalna_ExportXMLDelegate = AddressOf Me.OnBeginStalna_ExportXML
            End If
            If (Me.onEndStalna_ExportXMLDelegate Is Nothing) Then
                Me.onEndStalna_ExportXMLDelegate = AddressOf Me.OnEndStalna_ExportXML
            End If
            If (Me.onStalna_ExportXMLCompletedDelegate Is Nothing) Then
                Me.onStalna_ExportXMLCompletedDelegate = AddressOf Me.OnStalna_ExportXMLCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginStalna_ExportXMLDelegate, New Object() {FirmaID}, Me.onEndStalna_ExportXMLDelegate, Me.onStalna_ExportXMLCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' args is an Object array sent as one parameter. Its elements must be of types the
        ''' channel's serializer can write, otherwise the call fails when the request is built.
        ''' </summary>
        Public Function GK_IOS_IzvjestajSlanjaEmaila(ByVal FirmaID As String, ByVal UserName As String, ByVal args() As Object) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.GK_IOS_IzvjestajSlanjaEmaila
            Return MyBase.Channel.GK_IOS_IzvjestajSlanjaEmaila(FirmaID, UserName, args)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGK_IOS_IzvjestajSlanjaEmaila(ByVal FirmaID As String, ByVal UserName As String, ByVal args() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGK_IOS_IzvjestajSlanjaEmaila
            Return MyBase.Channel.BeginGK_IOS_IzvjestajSlanjaEmaila(FirmaID, UserName, args, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGK_IOS_IzvjestajSlanjaEmaila(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndGK_IOS_IzvjestajSlanjaEmaila
            Return MyBase.Channel.EndGK_IOS_IzvjestajSlanjaEmaila(result)
        End Function

        ''' <summary>
        ''' args travels as a single entry at index 2 and is cast back to Object(). That cast is a
        ''' reference conversion, so it yields the same array that GK_IOS_IzvjestajSlanjaEmailaAsync
        ''' stored, not a copy.
        ''' </summary>
        Private Function OnBeginGK_IOS_IzvjestajSlanjaEmaila(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim UserName As String = CType(inValues(1),String)
            Dim args() As Object = CType(inValues(2),Object())
            Return Me.BeginGK_IOS_IzvjestajSlanjaEmaila(FirmaID, UserName, args, callback, asyncState)
        End Function

        ''' <summary>
        ''' The DataSet is the single results entry, at index 0.
        ''' </summary>
        Private Function OnEndGK_IOS_IzvjestajSlanjaEmaila(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndGK_IOS_IzvjestajSlanjaEmaila(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Raises GK_IOS_IzvjestajSlanjaEmailaCompleted only if a handler is attached.
        ''' </summary>
        Private Sub OnGK_IOS_IzvjestajSlanjaEmailaCompleted(ByVal state As Object)
            If (Not (Me.GK_IOS_IzvjestajSlanjaEmailaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent GK_IOS_IzvjestajSlanjaEmailaCompleted(Me, New GK_IOS_IzvjestajSlanjaEmailaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Starts the call with userState set to Nothing.
        ''' </summary>
        Public Sub GK_IOS_IzvjestajSlanjaEmailaAsync(ByVal FirmaID As String, ByVal UserName As String, ByVal args() As Object)
            Me.GK_IOS_IzvjestajSlanjaEmailaAsync(FirmaID, UserName, args, Nothing)
        End Sub

        Public Sub GK_IOS_IzvjestajSlanjaEmailaAsync(ByVal FirmaID As String, ByVal UserName As String, ByVal args() As Object, ByVal userState As Object)
            If (Me.onBeginGK_IOS_IzvjestajSlanjaEmailaDelegate Is Nothing) Then
                Me.onBeginGK_IOS_IzvjestajSlanjaEmailaDelegate = AddressOf Me.OnBeginGK_IOS_IzvjestajSlanjaEmaila
            End If
            If (Me.onEndGK_IOS_IzvjestajSlanjaEmailaDelegate Is Nothing) Then
                Me.onEndGK_IOS_IzvjestajSlanjaEmailaDelegate = AddressOf Me.OnEndGK_IOS_IzvjestajSlanjaEmaila
            End If
            If (Me.onGK_IOS_IzvjestajSlanjaEmailaCompletedDelegate Is Nothing) Then
                Me.onGK_IOS_IzvjestajSlanjaEmailaCompletedDelegate = AddressOf Me.OnGK_IOS_IzvjestajSlanjaEmailaCompleted
            End If
            ' args is nested as one element rather than spread out, so the outer array always has
            ' exactly three entries whatever args holds. An args of Nothing is stored as Nothing
            ' at index 2.
            MyBase.InvokeAsync(Me.onBeginGK_IOS_IzvjestajSlanjaEmailaDelegate, New Object() {FirmaID, UserName, args}, Me.onEndGK_IOS_IzvjestajSlanjaEmailaDelegate, Me.onGK_IOS_IzvjestajSlanjaEmailaCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Works like UF_Load but returns bytes: the byte array is the return value, and the
        ''' service's message is written back into the caller's sMessage.
        ''' </summary>
        Public Function GK_SS_PocStanje_Byte(ByVal Firma As String, ByVal xGodina As String, ByVal iVrsta As Short, ByRef sMessage As String) As Byte() Implements LineWin.CloudGK.ICloudGK.GK_SS_PocStanje_Byte
            Return MyBase.Channel.GK_SS_PocStanje_Byte(Firma, xGodina, iVrsta, sMessage)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGK_SS_PocStanje_Byte(ByVal Firma As String, ByVal xGodina As String, ByVal iVrsta As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGK_SS_PocStanje_Byte
            Return MyBase.Channel.BeginGK_SS_PocStanje_Byte(Firma, xGodina, iVrsta, sMessage, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGK_SS_PocStanje_Byte(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudGK.ICloudGK.EndGK_SS_PocStanje_Byte
            Return MyBase.Channel.EndGK_SS_PocStanje_Byte(sMessage, result)
        End Function

        ''' <summary>
        ''' Reads four entries: 0 Firma, 1 xGodina, 2 iVrsta, 3 sMessage. CType narrows index 2 to
        ''' Short with an overflow check, so a boxed Integer 2 becomes Short 2, while a boxed 40000
        ''' would throw OverflowException.
        ''' </summary>
        Private Function OnBeginGK_SS_PocStanje_Byte(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim xGodina As String = CType(inValues(1),String)
            Dim iVrsta As Short = CType(inValues(2),Short)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginGK_SS_PocStanje_Byte(Firma, xGodina, iVrsta, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' As in OnEndUF_Load, the message goes first, giving results of {sMessage, bytes}: index 0
        ''' is the message and index 1 is the byte array.
        ''' </summary>
        Private Function OnEndGK_SS_PocStanje_Byte(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As Byte() = Me.EndGK_SS_PocStanje_Byte(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function

        ''' <summary>
        ''' Raises GK_SS_PocStanje_ByteCompleted only if a handler is attached, passing along the
        ''' two-entry results.
        ''' </summary>
        Private Sub OnGK_SS_PocStanje_ByteCompleted(ByVal state As Object)
            If (Not (Me.GK_SS_PocStanje_ByteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent GK_SS_PocStanje_ByteCompleted(Me, New GK_SS_PocStanje_ByteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Forwards to the overload that also takes userState, passing Nothing. sMessage here is
        ''' only sent with the request; the reply's message arrives as results index 0.
        ''' </summary>
        Public Overloads Sub GK_SS_PocStanje_ByteAsync(ByVal Firma As String, ByVal xGodina As String, ByVal iVrsta As Short, ByVal sMessage As String)
            Me.GK_SS_PocStanje_ByteAsync(Firma, xGodina, iVrsta, sMessage, Nothing)
        End Sub

    End Class

End Namespace
