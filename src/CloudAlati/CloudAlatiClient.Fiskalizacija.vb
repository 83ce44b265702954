' A WCF client proxy for the ICloudAlati service covering device records (fiskalizacija), contract
' numbering and inventory spreadsheet export and import. Each operation can be called three ways:
' a blocking call straight through MyBase.Channel, a Begin/End pair that forwards to the channel's
' asynchronous methods, and an event-based XxxAsync method. The XxxAsync path hands
' ClientBase.InvokeAsync three cached delegates: an OnBegin method that unpacks an Object array,
' an OnEnd method that packs the outputs into another array, and an OnCompleted method that raises
' the matching Completed event. The array layouts on both sides must match what the Async method
' builds and what the event-args classes read.
Option Strict Off
Option Explicit On

Namespace CloudAlati
    
    Partial Public Class CloudAlatiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati)
        Implements LineWin.CloudAlati.ICloudAlati
        
        ''' <summary>
        ''' Event-based save call: the fifteen inputs are boxed into one Object array, and the begin
        ''' delegate must read them back by index in exactly this order, so adding or reordering a
        ''' parameter means changing both sides together.
        ''' </summary>
        Public Overloads Sub Fiskalizacija_SnimiAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal Partner As String, ByVal IBFU As String, ByVal Mjesto As String, ByVal Ugovor As String, ByVal DatumFis As Date, ByVal DatumDef As Date, ByVal Status As String, ByVal Napomena As String, ByVal RBRP As String, ByVal ServisNapomena As String, ByVal ServisDatum As Date, ByVal Prioritet As String, ByVal sMessage As String, ByVal userState As Object)
            ' The three delegates are created on first use and kept in fields, so repeated calls
            ' reuse the same delegate instances; each check is independent, so a field left
            ' Nothing is simply rebuilt.
            If (Me.onBeginFiskalizacija_SnimiDelegate Is Nothing) Then
                Me.onBeginFiskalizacija_SnimiDelegate = AddressOf Me.OnBeginFiskalizacija_Snimi
            End If
            If (Me.onEndFiskalizacija_SnimiDelegate Is Nothing) Then
                Me.onEndFiskalizacija_SnimiDelegate = AddressOf Me.OnEndFiskalizacija_Snimi
            End If
            If (Me.onFiskalizacija_SnimiCompletedDelegate Is Nothing) Then
                Me.onFiskalizacija_SnimiCompletedDelegate = AddressOf Me.OnFiskalizacija_SnimiCompleted
            End If
            ' InvokeAsync runs the begin delegate, calls the end delegate when the service
            ' replies, and posts the completed delegate back through the AsyncOperation captured
            ' at call time; userState is handed back untouched in the event args.
            MyBase.InvokeAsync(Me.onBeginFiskalizacija_SnimiDelegate, New Object() {FirmaID, ID, Partner, IBFU, Mjesto, Ugovor, DatumFis, DatumDef, Status, Napomena, RBRP, ServisNapomena, ServisDatum, Prioritet, sMessage}, Me.onEndFiskalizacija_SnimiDelegate, Me.onFiskalizacija_SnimiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call: the caller's thread waits on the channel until the DataSet arrives or the
        ''' channel throws; nothing is cached or transformed here.
        ''' </summary>
        Public Function Fiskalizacija_PopulateGRID_Tehnicki(ByVal FirmaID As String, ByVal IBFU As String, ByVal Partner As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.Fiskalizacija_PopulateGRID_Tehnicki
            Return MyBase.Channel.Fiskalizacija_PopulateGRID_Tehnicki(FirmaID, IBFU, Partner)
        End Function
        
        ''' <summary>
        ''' Advanced-only Begin half of the asynchronous pair; it forwards straight to the channel
        ''' and is also the target that OnBeginFiskalizacija_PopulateGRID_Tehnicki calls after
        ''' unpacking its array.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFiskalizacija_PopulateGRID_Tehnicki(ByVal FirmaID As String, ByVal IBFU As String, ByVal Partner As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginFiskalizacija_PopulateGRID_Tehnicki
            Return MyBase.Channel.BeginFiskalizacija_PopulateGRID_Tehnicki(FirmaID, IBFU, Partner, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult returned by the matching Begin call; any fault from the
        ''' service surfaces here rather than in Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFiskalizacija_PopulateGRID_Tehnicki(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndFiskalizacija_PopulateGRID_Tehnicki
            Return MyBase.Channel.EndFiskalizacija_PopulateGRID_Tehnicki(result)
        End Function
        
        ''' <summary>
        ''' Positions 0 to 2 follow the array built in Fiskalizacija_PopulateGRID_TehnickiAsync
        ''' (FirmaID, IBFU, Partner); a mismatch would silently swap the two string arguments rather
        ''' than fail, since all three are strings.
        ''' </summary>
        Private Function OnBeginFiskalizacija_PopulateGRID_Tehnicki(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim firmaID As String = CType(inValues(0),String)
            Dim iBFU As String = CType(inValues(1),String)
            Dim pArtner As String = CType(inValues(2),String)
            Return Me.BeginFiskalizacija_PopulateGRID_Tehnicki(firmaID, iBFU, pArtner, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This operation has no ByRef output, so the result array holds only the DataSet, at index
        ''' 0, which is where the event args look for it.
        ''' </summary>
        Private Function OnEndFiskalizacija_PopulateGRID_Tehnicki(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndFiskalizacija_PopulateGRID_Tehnicki(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs with the InvokeAsyncCompletedEventArgs that the base class built from the end
        ''' delegate's array, or from the exception if End threw.
        ''' </summary>
        Private Sub OnFiskalizacija_PopulateGRID_TehnickiCompleted(ByVal state As Object)
            ' Checks the compiler-generated backing field of the event, so the args object is
            ' built only when at least one handler is attached; with no handler the outcome,
            ' including any error, is dropped.
            If (Not (Me.Fiskalizacija_PopulateGRID_TehnickiCompletedEvent) Is Nothing) Then
                ' The state is always the base class's completed-args object, so this cast is
                ' expected to hold; its Results, Error, Cancelled and UserState are copied into
                ' the typed args.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fiskalizacija_PopulateGRID_TehnickiCompleted(Me, New LineWin.CloudAlati.Fiskalizacija_PopulateGRID_TehnickiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shorthand overload that passes Nothing as userState, so handlers cannot tell apart
        ''' several of these calls running at the same time.
        ''' </summary>
        Public Sub Fiskalizacija_PopulateGRID_TehnickiAsync(ByVal FirmaID As String, ByVal IBFU As String, ByVal Partner As String)
            Me.Fiskalizacija_PopulateGRID_TehnickiAsync(FirmaID, IBFU, Partner, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the save call; the three inputs are packed in the order
        ''' OnBeginFiskalizacija_PopulateGRID_Tehnicki reads them.
        ''' </summary>
        Public Sub Fiskalizacija_PopulateGRID_TehnickiAsync(ByVal FirmaID As String, ByVal IBFU As String, ByVal Partner As String, ByVal userState As Object)
            If (Me.onBeginFiskalizacija_PopulateGRID_TehnickiDelegate Is Nothing) Then
                Me.onBeginFiskalizacija_PopulateGRID_TehnickiDelegate = AddressOf Me.OnBeginFiskalizacija_PopulateGRID_Tehnicki
            End If
            If (Me.onEndFiskalizacija_PopulateGRID_TehnickiDelegate Is Nothing) Then
                Me.onEndFiskalizacija_PopulateGRID_TehnickiDelegate = AddressOf Me.OnEndFiskalizacija_PopulateGRID_Tehnicki
            End If
            If (Me.onFiskalizacija_PopulateGRID_TehnickiCompletedDelegate Is Nothing) Then
                Me.onFiskalizacija_PopulateGRID_TehnickiCompletedDelegate = AddressOf Me.OnFiskalizacija_PopulateGRID_TehnickiCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginFiskalizacija_PopulateGRID_TehnickiDelegate, New Object() {FirmaID, IBFU, Partner}, Me.onEndFiskalizacija_PopulateGRID_TehnickiDelegate, Me.onFiskalizacija_PopulateGRID_TehnickiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' sMessage is ByRef: the value passed in goes to the service and the service's reply
        ''' overwrites the caller's variable once the call returns.
        ''' </summary>
        Public Function Fiskalizacija_BrojUredjaja(ByVal FirmaID As String, ByVal Status_prazno_svi As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.Fiskalizacija_BrojUredjaja
            Return MyBase.Channel.Fiskalizacija_BrojUredjaja(FirmaID, Status_prazno_svi, sMessage)
        End Function
        
        ''' <summary>
        ''' sMessage is ByRef in the Begin signature as well, but only the string sent with the
        ''' request matters here; the returned message is read back through
        ''' EndFiskalizacija_BrojUredjaja.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFiskalizacija_BrojUredjaja(ByVal FirmaID As String, ByVal Status_prazno_svi As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginFiskalizacija_BrojUredjaja
            Return MyBase.Channel.BeginFiskalizacija_BrojUredjaja(FirmaID, Status_prazno_svi, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The output sMessage comes before the IAsyncResult, following the channel contract's End
        ''' signature; the variable passed in is overwritten with the service's message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFiskalizacija_BrojUredjaja(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndFiskalizacija_BrojUredjaja
            Return MyBase.Channel.EndFiskalizacija_BrojUredjaja(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks FirmaID, the status filter and the outgoing message from indexes 0, 1 and 2, as
        ''' built in Fiskalizacija_BrojUredjajaAsync.
        ''' </summary>
        Private Function OnBeginFiskalizacija_BrojUredjaja(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim firmaID As String = CType(inValues(0),String)
            Dim status_prazno_svi As String = CType(inValues(1),String)
            ' A local copy is passed ByRef to Begin, so whatever the channel writes back to it
            ' stays here and does not reach the array or the caller.
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginFiskalizacija_BrojUredjaja(firmaID, status_prazno_svi, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects both outputs after the reply: the DataSet return value and the ByRef message.
        ''' </summary>
        Private Function OnEndFiskalizacija_BrojUredjaja(ByVal result As System.IAsyncResult) As Object()
            ' Initialises the ByRef target to String's default so it has a definite value before
            ' End writes the service's message into it.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndFiskalizacija_BrojUredjaja(sMessage, result)
            ' Order is message first, DataSet second (for example {"ok", ds}), and the typed event
            ' args expect exactly this layout in e.Results.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Same pattern as the other Completed handlers: raise the typed event only when someone
        ''' has subscribed.
        ''' </summary>
        Private Sub OnFiskalizacija_BrojUredjajaCompleted(ByVal state As Object)
            If (Not (Me.Fiskalizacija_BrojUredjajaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fiskalizacija_BrojUredjajaCompleted(Me, New LineWin.CloudAlati.Fiskalizacija_BrojUredjajaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shorthand with a Nothing userState; the message passed here is only sent to the service,
        ''' and the reply message arrives in the event args instead.
        ''' </summary>
        Public Sub Fiskalizacija_BrojUredjajaAsync(ByVal FirmaID As String, ByVal Status_prazno_svi As String, ByVal sMessage As String)
            Me.Fiskalizacija_BrojUredjajaAsync(FirmaID, Status_prazno_svi, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Packs FirmaID, Status_prazno_svi and sMessage in that order, matching indexes 0 to 2
        ''' read by OnBeginFiskalizacija_BrojUredjajaDelegate's target.
        ''' </summary>
        Public Sub Fiskalizacija_BrojUredjajaAsync(ByVal FirmaID As String, ByVal Status_prazno_svi As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginFiskalizacija_BrojUredjajaDelegate Is Nothing) Then
                Me.onBeginFiskalizacija_BrojUredjajaDelegate = AddressOf Me.OnBeginFiskalizacija_BrojUredjaja
            End If
            If (Me.onEndFiskalizacija_BrojUredjajaDelegate Is Nothing) Then
                Me.onEndFiskalizacija_BrojUredjajaDelegate = AddressOf Me.OnEndFiskalizacija_BrojUredjaja
            End If
            If (Me.onFiskalizacija_BrojUredjajaCompletedDelegate Is Nothing) Then
                Me.onFiskalizacija_BrojUredjajaCompletedDelegate = AddressOf Me.OnFiskalizacija_BrojUredjajaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginFiskalizacija_BrojUredjajaDelegate, New Object() {FirmaID, Status_prazno_svi, sMessage}, Me.onEndFiskalizacija_BrojUredjajaDelegate, Me.onFiskalizacija_BrojUredjajaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns a String from the service instead of a DataSet; the service's message comes back
        ''' through the ByRef sMessage.
        ''' </summary>
        Public Function Fiskalizacija_NextUgovor(ByVal FirmaID As String, ByRef sMessage As String) As String Implements LineWin.CloudAlati.ICloudAlati.Fiskalizacija_NextUgovor
            Return MyBase.Channel.Fiskalizacija_NextUgovor(FirmaID, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFiskalizacija_NextUgovor(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginFiskalizacija_NextUgovor
            ' Begin half for the contract-number request; only FirmaID and the outgoing message
            ' are sent.
            Return MyBase.Channel.BeginFiskalizacija_NextUgovor(FirmaID, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFiskalizacija_NextUgovor(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndFiskalizacija_NextUgovor
            Return MyBase.Channel.EndFiskalizacija_NextUgovor(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Two-slot array: FirmaID at 0, outgoing message at 1.
        ''' </summary>
        Private Function OnBeginFiskalizacija_NextUgovor(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim firmaID As String = CType(inValues(0),String)
            Dim sMessage As String = CType(inValues(1),String)
            Return Me.BeginFiskalizacija_NextUgovor(firmaID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Both outputs are strings here, so the order in the returned array is the only thing that
        ''' tells the message apart from the value.
        ''' </summary>
        Private Function OnEndFiskalizacija_NextUgovor(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As String = Me.EndFiskalizacija_NextUgovor(sMessage, result)
            ' Index 0 holds the message and index 1 the returned string; swapping them would go
            ' unnoticed at runtime because both are String.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Wraps the base args in Fiskalizacija_NextUgovorCompletedEventArgs only when the event
        ''' has handlers.
        ''' </summary>
        Private Sub OnFiskalizacija_NextUgovorCompleted(ByVal state As Object)
            If (Not (Me.Fiskalizacija_NextUgovorCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fiskalizacija_NextUgovorCompleted(Me, New LineWin.CloudAlati.Fiskalizacija_NextUgovorCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub Fiskalizacija_NextUgovorAsync(ByVal FirmaID As String, ByVal sMessage As String)
            Me.Fiskalizacija_NextUgovorAsync(FirmaID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Packs FirmaID and sMessage into a two-slot array and starts the call through InvokeAsync
        ''' with the cached delegates.
        ''' </summary>
        Public Sub Fiskalizacija_NextUgovorAsync(ByVal FirmaID As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginFiskalizacija_NextUgovorDelegate Is Nothing) Then
                Me.onBeginFiskalizacija_NextUgovorDelegate = AddressOf Me.OnBeginFiskalizacija_NextUgovor
            End If
            If (Me.onEndFiskalizacija_NextUgovorDelegate Is Nothing) Then
                Me.onEndFiskalizacija_NextUgovorDelegate = AddressOf Me.OnEndFiskalizacija_NextUgovor
            End If
            If (Me.onFiskalizacija_NextUgovorCompletedDelegate Is Nothing) Then
                Me.onFiskalizacija_NextUgovorCompletedDelegate = AddressOf Me.OnFiskalizacija_NextUgovorCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginFiskalizacija_NextUgovorDelegate, New Object() {FirmaID, sMessage}, Me.onEndFiskalizacija_NextUgovorDelegate, Me.onFiskalizacija_NextUgovorCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' isAktivni is a Boolean filter passed to the service unchanged; the message comes back
        ''' through ByRef sMessage.
        ''' </summary>
        Public Function Fiskalizacija_Broj_Uredjaja_po_Tipu(ByVal FirmaID As String, ByVal isAktivni As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.Fiskalizacija_Broj_Uredjaja_po_Tipu
            Return MyBase.Channel.Fiskalizacija_Broj_Uredjaja_po_Tipu(FirmaID, isAktivni, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFiskalizacija_Broj_Uredjaja_po_Tipu(ByVal FirmaID As String, ByVal isAktivni As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginFiskalizacija_Broj_Uredjaja_po_Tipu
            ' Forwards the three inputs, the callback and the state to the channel's Begin method.
            Return MyBase.Channel.BeginFiskalizacija_Broj_Uredjaja_po_Tipu(FirmaID, isAktivni, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFiskalizacija_Broj_Uredjaja_po_Tipu(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndFiskalizacija_Broj_Uredjaja_po_Tipu
            Return MyBase.Channel.EndFiskalizacija_Broj_Uredjaja_po_Tipu(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index 1 carries the Boolean filter boxed by Fiskalizacija_Broj_Uredjaja_po_TipuAsync.
        ''' </summary>
        Private Function OnBeginFiskalizacija_Broj_Uredjaja_po_Tipu(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim firmaID As String = CType(inValues(0),String)
            ' The value was boxed from a Boolean parameter, so CType just unboxes it here.
            Dim isAktivni As Boolean = CType(inValues(1),Boolean)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginFiskalizacija_Broj_Uredjaja_po_Tipu(firmaID, isAktivni, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same output layout as the other message-returning operations: the message is captured
        ''' through the ByRef argument before the DataSet is packed.
        ''' </summary>
        Private Function OnEndFiskalizacija_Broj_Uredjaja_po_Tipu(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndFiskalizacija_Broj_Uredjaja_po_Tipu(sMessage, result)
            ' Message at index 0, DataSet at index 1.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises the typed completion event only when a handler is attached, passing this client
        ''' as the sender.
        ''' </summary>
        Private Sub OnFiskalizacija_Broj_Uredjaja_po_TipuCompleted(ByVal state As Object)
            If (Not (Me.Fiskalizacija_Broj_Uredjaja_po_TipuCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fiskalizacija_Broj_Uredjaja_po_TipuCompleted(Me, New LineWin.CloudAlati.Fiskalizacija_Broj_Uredjaja_po_TipuCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; forwards Nothing.
        ''' </summary>
        Public Sub Fiskalizacija_Broj_Uredjaja_po_TipuAsync(ByVal FirmaID As String, ByVal isAktivni As Boolean, ByVal sMessage As String)
            Me.Fiskalizacija_Broj_Uredjaja_po_TipuAsync(FirmaID, isAktivni, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Delegates are cached on first use, then FirmaID, isAktivni and sMessage are packed in
        ''' the order the begin delegate unpacks them.
        ''' </summary>
        Public Sub Fiskalizacija_Broj_Uredjaja_po_TipuAsync(ByVal FirmaID As String, ByVal isAktivni As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginFiskalizacija_Broj_Uredjaja_po_TipuDelegate Is Nothing) Then
                Me.onBeginFiskalizacija_Broj_Uredjaja_po_TipuDelegate = AddressOf Me.OnBeginFiskalizacija_Broj_Uredjaja_po_Tipu
            End If
            If (Me.onEndFiskalizacija_Broj_Uredjaja_po_TipuDelegate Is Nothing) Then
                Me.onEndFiskalizacija_Broj_Uredjaja_po_TipuDelegate = AddressOf Me.OnEndFiskalizacija_Broj_Uredjaja_po_Tipu
            End If
            If (Me.onFiskalizacija_Broj_Uredjaja_po_TipuCompletedDelegate Is Nothing) Then
                Me.onFiskalizacija_Broj_Uredjaja_po_TipuCompletedDelegate = AddressOf Me.OnFiskalizacija_Broj_Uredjaja_po_TipuCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginFiskalizacija_Broj_Uredjaja_po_TipuDelegate, New Object() {FirmaID, isAktivni, sMessage}, Me.onEndFiskalizacija_Broj_Uredjaja_po_TipuDelegate, Me.onFiskalizacija_Broj_Uredjaja_po_TipuCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Fetches by FirmaID and the integer ID; the service's message is written back into
        ''' sMessage.
        ''' </summary>
        Public Function Fiskalizacija_PopulateCurrentRow(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.Fiskalizacija_PopulateCurrentRow
            Return MyBase.Channel.Fiskalizacija_PopulateCurrentRow(FirmaID, ID, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFiskalizacija_PopulateCurrentRow(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginFiskalizacija_PopulateCurrentRow
            ' The ID is passed to the channel's Begin method as an Integer.
            Return MyBase.Channel.BeginFiskalizacija_PopulateCurrentRow(FirmaID, ID, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFiskalizacija_PopulateCurrentRow(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndFiskalizacija_PopulateCurrentRow
            Return MyBase.Channel.EndFiskalizacija_PopulateCurrentRow(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID, ID and the outgoing message from indexes 0, 1 and 2.
        ''' </summary>
        Private Function OnBeginFiskalizacija_PopulateCurrentRow(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim firmaID As String = CType(inValues(0),String)
            ' ID was boxed from an Integer parameter, so this is an unboxing conversion.
            Dim id As Integer = CType(inValues(1),Integer)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginFiskalizacija_PopulateCurrentRow(firmaID, id, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the DataSet together with the message written by
        ''' EndFiskalizacija_PopulateCurrentRow.
        ''' </summary>
        Private Function OnEndFiskalizacija_PopulateCurrentRow(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndFiskalizacija_PopulateCurrentRow(sMessage, result)
            ' Message first, DataSet second, matching the other message-returning operations.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Builds Fiskalizacija_PopulateCurrentRowCompletedEventArgs from the base args only when
        ''' the event has subscribers.
        ''' </summary>
        Private Sub OnFiskalizacija_PopulateCurrentRowCompleted(ByVal state As Object)
            If (Not (Me.Fiskalizacija_PopulateCurrentRowCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fiskalizacija_PopulateCurrentRowCompleted(Me, New LineWin.CloudAlati.Fiskalizacija_PopulateCurrentRowCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shorthand overload with a Nothing userState.
        ''' </summary>
        Public Sub Fiskalizacija_PopulateCurrentRowAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal sMessage As String)
            Me.Fiskalizacija_PopulateCurrentRowAsync(FirmaID, ID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Packs FirmaID, ID and sMessage in the order OnBeginFiskalizacija_PopulateCurrentRow
        ''' reads them.
        ''' </summary>
        Public Sub Fiskalizacija_PopulateCurrentRowAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginFiskalizacija_PopulateCurrentRowDelegate Is Nothing) Then
                Me.onBeginFiskalizacija_PopulateCurrentRowDelegate = AddressOf Me.OnBeginFiskalizacija_PopulateCurrentRow
            End If
            If (Me.onEndFiskalizacija_PopulateCurrentRowDelegate Is Nothing) Then
                Me.onEndFiskalizacija_PopulateCurrentRowDelegate = AddressOf Me.OnEndFiskalizacija_PopulateCurrentRow
            End If
            If (Me.onFiskalizacija_PopulateCurrentRowCompletedDelegate Is Nothing) Then
                Me.onFiskalizacija_PopulateCurrentRowCompletedDelegate = AddressOf Me.OnFiskalizacija_PopulateCurrentRowCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginFiskalizacija_PopulateCurrentRowDelegate, New Object() {FirmaID, ID, sMessage}, Me.onEndFiskalizacija_PopulateCurrentRowDelegate, Me.onFiskalizacija_PopulateCurrentRowCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Export request: FirmaID, ZagID (a String here, unlike the Integer in the import call)
        ''' and ObrJed_PraznoSve go to the service; a DataSet comes back and the message is returned
        ''' through ByRef sMessage.
        ''' </summary>
        Public Function SS_INV_XLSExport(ByVal FirmaID As String, ByVal ZagID As String, ByVal ObrJed_PraznoSve As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.SS_INV_XLSExport
            Return MyBase.Channel.SS_INV_XLSExport(FirmaID, ZagID, ObrJed_PraznoSve, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSS_INV_XLSExport(ByVal FirmaID As String, ByVal ZagID As String, ByVal ObrJed_PraznoSve As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginSS_INV_XLSExport
            ' Forwards the three filters and the outgoing message to the channel's Begin method.
            Return MyBase.Channel.BeginSS_INV_XLSExport(FirmaID, ZagID, ObrJed_PraznoSve, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSS_INV_XLSExport(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndSS_INV_XLSExport
            Return MyBase.Channel.EndSS_INV_XLSExport(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Four-slot array: FirmaID, ZagID, ObrJed_PraznoSve, then the outgoing message at index 3.
        ''' </summary>
        Private Function OnBeginSS_INV_XLSExport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim firmaID As String = CType(inValues(0),String)
            Dim zagID As String = CType(inValues(1),String)
            Dim obrJed_PraznoSve As String = CType(inValues(2),String)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginSS_INV_XLSExport(firmaID, zagID, obrJed_PraznoSve, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the export DataSet together with the message the service wrote back.
        ''' </summary>
        Private Function OnEndSS_INV_XLSExport(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndSS_INV_XLSExport(sMessage, result)
            ' Index 0 is the message and index 1 is the exported DataSet.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Wraps the base args in SS_INV_XLSExportCompletedEventArgs when handlers are attached.
        ''' </summary>
        Private Sub OnSS_INV_XLSExportCompleted(ByVal state As Object)
            If (Not (Me.SS_INV_XLSExportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent SS_INV_XLSExportCompleted(Me, New LineWin.CloudAlati.SS_INV_XLSExportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shorthand overload; userState becomes Nothing.
        ''' </summary>
        Public Sub SS_INV_XLSExportAsync(ByVal FirmaID As String, ByVal ZagID As String, ByVal ObrJed_PraznoSve As String, ByVal sMessage As String)
            Me.SS_INV_XLSExportAsync(FirmaID, ZagID, ObrJed_PraznoSve, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the export delegates on first use and packs the four inputs in the order
        ''' OnBeginSS_INV_XLSExport reads them.
        ''' </summary>
        Public Sub SS_INV_XLSExportAsync(ByVal FirmaID As String, ByVal ZagID As String, ByVal ObrJed_PraznoSve As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginSS_INV_XLSExportDelegate Is Nothing) Then
                Me.onBeginSS_INV_XLSExportDelegate = AddressOf Me.OnBeginSS_INV_XLSExport
            End If
            If (Me.onEndSS_INV_XLSExportDelegate Is Nothing) Then
                Me.onEndSS_INV_XLSExportDelegate = AddressOf Me.OnEndSS_INV_XLSExport
            End If
            If (Me.onSS_INV_XLSExportCompletedDelegate Is Nothing) Then
                Me.onSS_INV_XLSExportCompletedDelegate = AddressOf Me.OnSS_INV_XLSExportCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSS_INV_XLSExportDelegate, New Object() {FirmaID, ZagID, ObrJed_PraznoSve, sMessage}, Me.onEndSS_INV_XLSExportDelegate, Me.onSS_INV_XLSExportCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Import sends a whole DataSet to the service together with the Boolean SaBrisanjem flag;
        ''' there is no ByRef message, and the service's reply is the returned String.
        ''' </summary>
        Public Function SS_INV_XLSImport(ByVal Firma As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SaBrisanjem As Boolean) As String Implements LineWin.CloudAlati.ICloudAlati.SS_INV_XLSImport
            Return MyBase.Channel.SS_INV_XLSImport(Firma, ZagID, DS, SaBrisanjem)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSS_INV_XLSImport(ByVal Firma As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SaBrisanjem As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginSS_INV_XLSImport
            ' Forwards the DataSet, the flag, the callback and the state to the channel's Begin
            ' method.
            Return MyBase.Channel.BeginSS_INV_XLSImport(Firma, ZagID, DS, SaBrisanjem, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSS_INV_XLSImport(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndSS_INV_XLSImport
            Return MyBase.Channel.EndSS_INV_XLSImport(result)
        End Function
        
        ''' <summary>
        ''' Unpacks Firma, the Integer ZagID, the DataSet and the Boolean flag from indexes 0 to 3.
        ''' </summary>
        Private Function OnBeginSS_INV_XLSImport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim firma As String = CType(inValues(0),String)
            Dim zagID As Integer = CType(inValues(1),Integer)
            ' Casts the boxed reference back to DataSet; this holds only while slot 2 of the array
            ' carries the DataSet.
            Dim dS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Dim saBrisanjem As Boolean = CType(inValues(3),Boolean)
            Return Me.BeginSS_INV_XLSImport(firma, zagID, dS, saBrisanjem, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' With no ByRef output, the returned String is the only element, at index 0.
        ''' </summary>
        Private Function OnEndSS_INV_XLSImport(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndSS_INV_XLSImport(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises SS_INV_XLSImportCompleted only when a handler is attached; e.Results then holds
        ''' the single string from OnEndSS_INV_XLSImport.
        ''' </summary>
        Private Sub OnSS_INV_XLSImportCompleted(ByVal state As Object)
            If (Not (Me.SS_INV_XLSImportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent SS_INV_XLSImportCompleted(Me, New LineWin.CloudAlati.SS_INV_XLSImportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState to the five-argument overload, so overlapping imports
        ''' started here cannot be told apart in their completion events.
        ''' </summary>
        Public Overloads Sub SS_INV_XLSImportAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SaBrisanjem As Boolean)
            Me.SS_INV_XLSImportAsync(Firma, ZagID, DS, SaBrisanjem, Nothing)
        End Sub
        
    End Class
    
End Namespace
