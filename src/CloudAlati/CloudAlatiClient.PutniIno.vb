' Forwards a set of ICloudAlati service operations from a WCF ClientBase proxy to its channel, and
' offers each operation in up to three shapes: a blocking call, a Begin/End pair, and an
' event-based XxxAsync method. The event-based path runs in a fixed order. XxxAsync caches three
' delegates, packs its arguments into an object array and hands everything to
' ClientBase.InvokeAsync. InvokeAsync calls the OnBegin delegate, which unpacks the array and
' calls BeginXxx; when the call finishes, the OnEnd delegate calls EndXxx and packs the outputs
' into a result array, and the completed delegate wraps that array in typed event args and raises
' XxxCompleted. The cached delegate fields and the events are shared by every call made on one
' client instance, and the index layout of each argument and result array must match between the
' method that packs it and the one that unpacks it.
Option Strict On
Option Explicit On


Namespace CloudAlati
    
    Partial Public Class CloudAlatiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati)
        Implements LineWin.CloudAlati.ICloudAlati
        
        ''' <summary>
        ''' Starts GetJSONText through InvokeAsync with FirmaID at index 0 and sp at index 1 of the
        ''' argument array, so the cached begin delegate must read them in that order. userState is
        ''' passed unchanged to the completed event args, which lets a caller that starts several
        ''' calls at once tell the results apart.
        ''' </summary>
        Public Overloads Sub GetJSONTextAsync(ByVal FirmaID As String, ByVal sp As String, ByVal userState As Object)
            ' Each of the three delegates is built only on the first call and reused by every
            ' later call on this client instance, so repeated calls create no new delegates.
            If (Me.onBeginGetJSONTextDelegate Is Nothing) Then
                Me.onBeginGetJSONTextDelegate = AddressOf Me.OnBeginGetJSONText
            End If
            If (Me.onEndGetJSONTextDelegate Is Nothing) Then
                Me.onEndGetJSONTextDelegate = AddressOf Me.OnEndGetJSONText
            End If
            If (Me.onGetJSONTextCompletedDelegate Is Nothing) Then
                Me.onGetJSONTextCompletedDelegate = AddressOf Me.OnGetJSONTextCompleted
            End If
            ' InvokeAsync returns at once and the delegates run later. The completed delegate is
            ' posted through the AsyncOperation that InvokeAsync creates for userState, so it runs
            ' in the synchronization context that was current at this call, such as a UI thread.
            MyBase.InvokeAsync(Me.onBeginGetJSONTextDelegate, New Object() {FirmaID, sp}, Me.onEndGetJSONTextDelegate, Me.onGetJSONTextCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form: passes Firma and Broj straight to the service channel and returns the
        ''' service's string. Any fault or communication exception from the channel reaches the
        ''' caller unchanged.
        ''' </summary>
        Public Function PutniIno_Brisi(ByVal Firma As String, ByVal Broj As String) As String Implements LineWin.CloudAlati.ICloudAlati.PutniIno_Brisi
            Return MyBase.Channel.PutniIno_Brisi(Firma, Broj)
        End Function
        
        ''' <summary>
        ''' Marked Advanced so editors may hide it from ordinary member lists. A caller that uses it
        ''' directly must pass the returned IAsyncResult to EndPutniIno_Brisi to collect the result,
        ''' or the exception if the call failed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPutniIno_Brisi(ByVal Firma As String, ByVal Broj As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginPutniIno_Brisi
            Return MyBase.Channel.BeginPutniIno_Brisi(Firma, Broj, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPutniIno_Brisi(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndPutniIno_Brisi
            ' Returns the service's string, or rethrows here whatever went wrong during the call.
            Return MyBase.Channel.EndPutniIno_Brisi(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the argument array built by PutniIno_BrisiAsync, with Firma at index 0 and Broj
        ''' at index 1. Both are strings, so swapping the order in either place would send the
        ''' values to the wrong parameters without any cast failing.
        ''' </summary>
        Private Function OnBeginPutniIno_Brisi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Broj As String = CType(inValues(1),String)
            Return Me.BeginPutniIno_Brisi(Firma, Broj, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Puts the single string result at element 0 of the result array. InvokeAsync stores this
        ''' array in the completed args, and if EndPutniIno_Brisi throws, that exception is reported
        ''' there as Error instead.
        ''' </summary>
        Private Function OnEndPutniIno_Brisi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndPutniIno_Brisi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Receives as state the InvokeAsyncCompletedEventArgs that InvokeAsync posts, and copies
        ''' its Results, Error, Cancelled and UserState into the operation's own event args type.
        ''' </summary>
        Private Sub OnPutniIno_BrisiCompleted(ByVal state As Object)
            ' The check is made on the event's backing field. With no handler attached, the
            ' outcome, including any Error, is dropped and the caller is not told.
            If (Not (Me.PutniIno_BrisiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent PutniIno_BrisiCompleted(Me, New PutniIno_BrisiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state: it passes Nothing, so UserState in the completed args is
        ''' Nothing.
        ''' </summary>
        Public Overloads Sub PutniIno_BrisiAsync(ByVal Firma As String, ByVal Broj As String)
            Me.PutniIno_BrisiAsync(Firma, Broj, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the argument array as {Firma, Broj}, the order in which OnBeginPutniIno_Brisi
        ''' reads it by index.
        ''' </summary>
        Public Overloads Sub PutniIno_BrisiAsync(ByVal Firma As String, ByVal Broj As String, ByVal userState As Object)
            If (Me.onBeginPutniIno_BrisiDelegate Is Nothing) Then
                Me.onBeginPutniIno_BrisiDelegate = AddressOf Me.OnBeginPutniIno_Brisi
            End If
            If (Me.onEndPutniIno_BrisiDelegate Is Nothing) Then
                Me.onEndPutniIno_BrisiDelegate = AddressOf Me.OnEndPutniIno_Brisi
            End If
            If (Me.onPutniIno_BrisiCompletedDelegate Is Nothing) Then
                Me.onPutniIno_BrisiCompletedDelegate = AddressOf Me.OnPutniIno_BrisiCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPutniIno_BrisiDelegate, New Object() {Firma, Broj}, Me.onEndPutniIno_BrisiDelegate, Me.onPutniIno_BrisiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends the DataSet and the isNew flag to the service and returns its string. sMessage is
        ''' ByRef, so the message the service sends back overwrites the caller's variable when the
        ''' call returns.
        ''' </summary>
        Public Function PutniIno_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByRef sMessage As String) As String Implements LineWin.CloudAlati.ICloudAlati.PutniIno_Snimi
            Return MyBase.Channel.PutniIno_Snimi(Firma, isNew, DS, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin keeps the ByRef shape of the contract, but the message the service sends back is
        ''' delivered through the ByRef parameter of EndPutniIno_Snimi.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPutniIno_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginPutniIno_Snimi
            Return MyBase.Channel.BeginPutniIno_Snimi(Firma, isNew, DS, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPutniIno_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndPutniIno_Snimi
            Return MyBase.Channel.EndPutniIno_Snimi(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads the layout {Firma, isNew, DS, sMessage}. For example, PutniIno_SnimiAsync("A",
        ''' True, ds, "") puts a boxed True at index 1, which CType unboxes back to Boolean. Under
        ''' Option Strict On, any value at that index that is not a Boolean raises
        ''' InvalidCastException.
        ''' </summary>
        Private Function OnBeginPutniIno_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim isNew As Boolean = CType(inValues(1),Boolean)
            Dim DS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            ' sMessage is copied into a local, so anything the ByRef Begin call writes to it stays
            ' in this method and never reaches inValues.
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginPutniIno_Snimi(Firma, isNew, DS, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Starts sMessage at the default String value, Nothing, and lets EndPutniIno_Snimi
        ''' overwrite it through ByRef. The message goes first and the return value second: a
        ''' message "m" and a returned "r" give {"m", "r"}, and any code reading e.Results must use
        ''' that order.
        ''' </summary>
        Private Function OnEndPutniIno_Snimi(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As String = Me.EndPutniIno_Snimi(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Wraps the two-element result array unchanged in PutniIno_SnimiCompletedEventArgs and
        ''' raises the event, but only if a handler is attached.
        ''' </summary>
        Private Sub OnPutniIno_SnimiCompleted(ByVal state As Object)
            If (Not (Me.PutniIno_SnimiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent PutniIno_SnimiCompleted(Me, New PutniIno_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sMessage is ByVal in both async overloads, so the caller's variable is never updated.
        ''' The message the service returns reaches the caller only as element 0 of the completed
        ''' event's results.
        ''' </summary>
        Public Overloads Sub PutniIno_SnimiAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByVal sMessage As String)
            Me.PutniIno_SnimiAsync(Firma, isNew, DS, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three Snimi delegates on first use, in the same way as every other XxxAsync
        ''' method here.
        ''' </summary>
        Public Overloads Sub PutniIno_SnimiAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPutniIno_SnimiDelegate Is Nothing) Then
                Me.onBeginPutniIno_SnimiDelegate = AddressOf Me.OnBeginPutniIno_Snimi
            End If
            If (Me.onEndPutniIno_SnimiDelegate Is Nothing) Then
                Me.onEndPutniIno_SnimiDelegate = AddressOf Me.OnEndPutniIno_Snimi
            End If
            If (Me.onPutniIno_SnimiCompletedDelegate Is Nothing) Then
                Me.onPutniIno_SnimiCompletedDelegate = AddressOf Me.OnPutniIno_SnimiCompleted
            End If
            ' The four values must stay in the order OnBeginPutniIno_Snimi reads them. isNew is
            ' boxed when it is placed in the Object array.
            MyBase.InvokeAsync(Me.onBeginPutniIno_SnimiDelegate, New Object() {Firma, isNew, DS, sMessage}, Me.onEndPutniIno_SnimiDelegate, Me.onPutniIno_SnimiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns the service's DataSet and writes the service's message back into the caller's
        ''' sMessage through ByRef.
        ''' </summary>
        Public Function PutniIno_PopulateGrid(ByVal Firma As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.PutniIno_PopulateGrid
            Return MyBase.Channel.PutniIno_PopulateGrid(Firma, sMessage)
        End Function
        
        ''' <summary>
        ''' The outgoing sMessage is sent as the caller passed it. The returned message is collected
        ''' only through EndPutniIno_PopulateGrid.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPutniIno_PopulateGrid(ByVal Firma As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginPutniIno_PopulateGrid
            Return MyBase.Channel.BeginPutniIno_PopulateGrid(Firma, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPutniIno_PopulateGrid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndPutniIno_PopulateGrid
            Return MyBase.Channel.EndPutniIno_PopulateGrid(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads the layout {Firma, sMessage}. A Nothing message passed to
        ''' PutniIno_PopulateGridAsync is sent on as Nothing, because CType of Nothing to String
        ''' yields Nothing.
        ''' </summary>
        Private Function OnBeginPutniIno_PopulateGrid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim sMessage As String = CType(inValues(1),String)
            Return Me.BeginPutniIno_PopulateGrid(Firma, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Result layout is {message, DataSet}, matching the save operations: index 0 holds the
        ''' returned message and index 1 the DataSet.
        ''' </summary>
        Private Function OnEndPutniIno_PopulateGrid(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndPutniIno_PopulateGrid(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PutniIno_PopulateGridCompleted with the posted results only when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnPutniIno_PopulateGridCompleted(ByVal state As Object)
            If (Not (Me.PutniIno_PopulateGridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent PutniIno_PopulateGridCompleted(Me, New PutniIno_PopulateGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state, which forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub PutniIno_PopulateGridAsync(ByVal Firma As String, ByVal sMessage As String)
            Me.PutniIno_PopulateGridAsync(Firma, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the PopulateGrid delegates once per client instance, then starts the call with
        ''' the array {Firma, sMessage}.
        ''' </summary>
        Public Overloads Sub PutniIno_PopulateGridAsync(ByVal Firma As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPutniIno_PopulateGridDelegate Is Nothing) Then
                Me.onBeginPutniIno_PopulateGridDelegate = AddressOf Me.OnBeginPutniIno_PopulateGrid
            End If
            If (Me.onEndPutniIno_PopulateGridDelegate Is Nothing) Then
                Me.onEndPutniIno_PopulateGridDelegate = AddressOf Me.OnEndPutniIno_PopulateGrid
            End If
            If (Me.onPutniIno_PopulateGridCompletedDelegate Is Nothing) Then
                Me.onPutniIno_PopulateGridCompletedDelegate = AddressOf Me.OnPutniIno_PopulateGridCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPutniIno_PopulateGridDelegate, New Object() {Firma, sMessage}, Me.onEndPutniIno_PopulateGridDelegate, Me.onPutniIno_PopulateGridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form with three arguments. ID chooses what the service returns as a DataSet,
        ''' and sMessage is written back through ByRef.
        ''' </summary>
        Public Function PutniIno_Print(ByVal Firma As String, ByVal ID As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.PutniIno_Print
            Return MyBase.Channel.PutniIno_Print(Firma, ID, sMessage)
        End Function
        
        ''' <summary>
        ''' Raw asynchronous start for PutniIno_Print. The matching EndPutniIno_Print returns both
        ''' the DataSet and the message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPutniIno_Print(ByVal Firma As String, ByVal ID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginPutniIno_Print
            Return MyBase.Channel.BeginPutniIno_Print(Firma, ID, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPutniIno_Print(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndPutniIno_Print
            Return MyBase.Channel.EndPutniIno_Print(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads a three-slot layout: index 0 Firma, index 1 ID, index 2 sMessage. Firma and ID are
        ''' both strings, so a mix-up in order would not be caught by the casts.
        ''' </summary>
        Private Function OnBeginPutniIno_Print(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ID As String = CType(inValues(1),String)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginPutniIno_Print(Firma, ID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns {message, DataSet}, with sMessage starting at Nothing until EndPutniIno_Print
        ''' fills it.
        ''' </summary>
        Private Function OnEndPutniIno_Print(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndPutniIno_Print(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Copies the posted completion into PutniIno_PrintCompletedEventArgs and raises the event,
        ''' if anyone is subscribed.
        ''' </summary>
        Private Sub OnPutniIno_PrintCompleted(ByVal state As Object)
            If (Not (Me.PutniIno_PrintCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent PutniIno_PrintCompleted(Me, New PutniIno_PrintCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state, which forwards Nothing.
        ''' </summary>
        Public Overloads Sub PutniIno_PrintAsync(ByVal Firma As String, ByVal ID As String, ByVal sMessage As String)
            Me.PutniIno_PrintAsync(Firma, ID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the Print delegates. Each operation has its own fields, so the Print path never
        ''' reuses another operation's begin or end delegate.
        ''' </summary>
        Public Overloads Sub PutniIno_PrintAsync(ByVal Firma As String, ByVal ID As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPutniIno_PrintDelegate Is Nothing) Then
                Me.onBeginPutniIno_PrintDelegate = AddressOf Me.OnBeginPutniIno_Print
            End If
            If (Me.onEndPutniIno_PrintDelegate Is Nothing) Then
                Me.onEndPutniIno_PrintDelegate = AddressOf Me.OnEndPutniIno_Print
            End If
            If (Me.onPutniIno_PrintCompletedDelegate Is Nothing) Then
                Me.onPutniIno_PrintCompletedDelegate = AddressOf Me.OnPutniIno_PrintCompleted
            End If
            ' The array {Firma, ID, sMessage} must match the indices used by
            ' OnBeginPutniIno_Print.
            MyBase.InvokeAsync(Me.onBeginPutniIno_PrintDelegate, New Object() {Firma, ID, sMessage}, Me.onEndPutniIno_PrintDelegate, Me.onPutniIno_PrintCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes only Firma, returns the service's string directly, and has no message parameter.
        ''' </summary>
        Public Function PutniIno_GetNextNalog(ByVal Firma As String) As String Implements LineWin.CloudAlati.ICloudAlati.PutniIno_GetNextNalog
            Return MyBase.Channel.PutniIno_GetNextNalog(Firma)
        End Function
        
        ''' <summary>
        ''' Raw asynchronous start. Its result is collected with EndPutniIno_GetNextNalog.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPutniIno_GetNextNalog(ByVal Firma As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginPutniIno_GetNextNalog
            Return MyBase.Channel.BeginPutniIno_GetNextNalog(Firma, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPutniIno_GetNextNalog(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndPutniIno_GetNextNalog
            Return MyBase.Channel.EndPutniIno_GetNextNalog(result)
        End Function
        
        ''' <summary>
        ''' Reads a one-element array: Firma at index 0 is the only input.
        ''' </summary>
        Private Function OnBeginPutniIno_GetNextNalog(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Return Me.BeginPutniIno_GetNextNalog(Firma, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns a one-element result array with the string at index 0, because this operation
        ''' has no ByRef output.
        ''' </summary>
        Private Function OnEndPutniIno_GetNextNalog(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndPutniIno_GetNextNalog(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises PutniIno_GetNextNalogCompleted with the posted results when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnPutniIno_GetNextNalogCompleted(ByVal state As Object)
            If (Not (Me.PutniIno_GetNextNalogCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent PutniIno_GetNextNalogCompleted(Me, New PutniIno_GetNextNalogCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state. Two calls started this way cannot be told apart by
        ''' UserState in their completed events.
        ''' </summary>
        Public Overloads Sub PutniIno_GetNextNalogAsync(ByVal Firma As String)
            Me.PutniIno_GetNextNalogAsync(Firma, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the GetNextNalog delegates on first use and starts the call with the array
        ''' {Firma}.
        ''' </summary>
        Public Overloads Sub PutniIno_GetNextNalogAsync(ByVal Firma As String, ByVal userState As Object)
            If (Me.onBeginPutniIno_GetNextNalogDelegate Is Nothing) Then
                Me.onBeginPutniIno_GetNextNalogDelegate = AddressOf Me.OnBeginPutniIno_GetNextNalog
            End If
            If (Me.onEndPutniIno_GetNextNalogDelegate Is Nothing) Then
                Me.onEndPutniIno_GetNextNalogDelegate = AddressOf Me.OnEndPutniIno_GetNextNalog
            End If
            If (Me.onPutniIno_GetNextNalogCompletedDelegate Is Nothing) Then
                Me.onPutniIno_GetNextNalogCompletedDelegate = AddressOf Me.OnPutniIno_GetNextNalogCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPutniIno_GetNextNalogDelegate, New Object() {Firma}, Me.onEndPutniIno_GetNextNalogDelegate, Me.onPutniIno_GetNextNalogCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same shape as PutniIno_Brisi, but it calls a separate channel operation and uses its own
        ''' cached delegates and event. Sharing either with the PutniIno path would send calls to
        ''' the wrong operation.
        ''' </summary>
        Public Function PutniNalozi_Brisi(ByVal Firma As String, ByVal Broj As String) As String Implements LineWin.CloudAlati.ICloudAlati.PutniNalozi_Brisi
            Return MyBase.Channel.PutniNalozi_Brisi(Firma, Broj)
        End Function
        
        ''' <summary>
        ''' Raw asynchronous start for PutniNalozi_Brisi, to be paired with EndPutniNalozi_Brisi.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPutniNalozi_Brisi(ByVal Firma As String, ByVal Broj As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginPutniNalozi_Brisi
            Return MyBase.Channel.BeginPutniNalozi_Brisi(Firma, Broj, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPutniNalozi_Brisi(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndPutniNalozi_Brisi
            Return MyBase.Channel.EndPutniNalozi_Brisi(result)
        End Function
        
        ''' <summary>
        ''' Reads the layout {Firma, Broj} built by PutniNalozi_BrisiAsync.
        ''' </summary>
        Private Function OnBeginPutniNalozi_Brisi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Broj As String = CType(inValues(1),String)
            Return Me.BeginPutniNalozi_Brisi(Firma, Broj, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A single string result at index 0, with no message slot.
        ''' </summary>
        Private Function OnEndPutniNalozi_Brisi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndPutniNalozi_Brisi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises PutniNalozi_BrisiCompleted only when a handler is attached, so otherwise the
        ''' result and any Error are dropped.
        ''' </summary>
        Private Sub OnPutniNalozi_BrisiCompleted(ByVal state As Object)
            If (Not (Me.PutniNalozi_BrisiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent PutniNalozi_BrisiCompleted(Me, New PutniNalozi_BrisiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state, which forwards Nothing.
        ''' </summary>
        Public Overloads Sub PutniNalozi_BrisiAsync(ByVal Firma As String, ByVal Broj As String)
            Me.PutniNalozi_BrisiAsync(Firma, Broj, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three PutniNalozi_Brisi delegates once and then starts the call.
        ''' </summary>
        Public Overloads Sub PutniNalozi_BrisiAsync(ByVal Firma As String, ByVal Broj As String, ByVal userState As Object)
            If (Me.onBeginPutniNalozi_BrisiDelegate Is Nothing) Then
                Me.onBeginPutniNalozi_BrisiDelegate = AddressOf Me.OnBeginPutniNalozi_Brisi
            End If
            If (Me.onEndPutniNalozi_BrisiDelegate Is Nothing) Then
                Me.onEndPutniNalozi_BrisiDelegate = AddressOf Me.OnEndPutniNalozi_Brisi
            End If
            If (Me.onPutniNalozi_BrisiCompletedDelegate Is Nothing) Then
                Me.onPutniNalozi_BrisiCompletedDelegate = AddressOf Me.OnPutniNalozi_BrisiCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPutniNalozi_BrisiDelegate, New Object() {Firma, Broj}, Me.onEndPutniNalozi_BrisiDelegate, Me.onPutniNalozi_BrisiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same contract shape as PutniIno_Snimi: the DataSet and isNew go out, a string comes
        ''' back, and the service's message overwrites the caller's sMessage.
        ''' </summary>
        Public Function PutniNalozi_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByRef sMessage As String) As String Implements LineWin.CloudAlati.ICloudAlati.PutniNalozi_Snimi
            Return MyBase.Channel.PutniNalozi_Snimi(Firma, isNew, DS, sMessage)
        End Function
        
        ''' <summary>
        ''' Raw asynchronous start. The returned message arrives only through EndPutniNalozi_Snimi.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPutniNalozi_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginPutniNalozi_Snimi
            Return MyBase.Channel.BeginPutniNalozi_Snimi(Firma, isNew, DS, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPutniNalozi_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndPutniNalozi_Snimi
            Return MyBase.Channel.EndPutniNalozi_Snimi(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads the four-slot layout {Firma, isNew, DS, sMessage}. Index 1 must hold a boxed
        ''' Boolean or the CType raises InvalidCastException.
        ''' </summary>
        Private Function OnBeginPutniNalozi_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim isNew As Boolean = CType(inValues(1),Boolean)
            Dim DS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginPutniNalozi_Snimi(Firma, isNew, DS, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Result order is {message, returned string}, and sMessage starts at Nothing until
        ''' EndPutniNalozi_Snimi fills it.
        ''' </summary>
        Private Function OnEndPutniNalozi_Snimi(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As String = Me.EndPutniNalozi_Snimi(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Wraps the two-element result array in PutniNalozi_SnimiCompletedEventArgs and raises the
        ''' event, if subscribed.
        ''' </summary>
        Private Sub OnPutniNalozi_SnimiCompleted(ByVal state As Object)
            If (Not (Me.PutniNalozi_SnimiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent PutniNalozi_SnimiCompleted(Me, New PutniNalozi_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sMessage is ByVal here, so the caller reads the service's message from the completed
        ''' event rather than from the argument.
        ''' </summary>
        Public Overloads Sub PutniNalozi_SnimiAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByVal sMessage As String)
            Me.PutniNalozi_SnimiAsync(Firma, isNew, DS, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the PutniNalozi_Snimi delegates and starts the call with four values, in the
        ''' order the OnBegin method reads them.
        ''' </summary>
        Public Overloads Sub PutniNalozi_SnimiAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPutniNalozi_SnimiDelegate Is Nothing) Then
                Me.onBeginPutniNalozi_SnimiDelegate = AddressOf Me.OnBeginPutniNalozi_Snimi
            End If
            If (Me.onEndPutniNalozi_SnimiDelegate Is Nothing) Then
                Me.onEndPutniNalozi_SnimiDelegate = AddressOf Me.OnEndPutniNalozi_Snimi
            End If
            If (Me.onPutniNalozi_SnimiCompletedDelegate Is Nothing) Then
                Me.onPutniNalozi_SnimiCompletedDelegate = AddressOf Me.OnPutniNalozi_SnimiCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPutniNalozi_SnimiDelegate, New Object() {Firma, isNew, DS, sMessage}, Me.onEndPutniNalozi_SnimiDelegate, Me.onPutniNalozi_SnimiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns the service's DataSet and writes the service's message into the caller's
        ''' sMessage through ByRef.
        ''' </summary>
        Public Function PutniNalozi_PopulateGrid(ByVal Firma As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.PutniNalozi_PopulateGrid
            Return MyBase.Channel.PutniNalozi_PopulateGrid(Firma, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPutniNalozi_PopulateGrid(ByVal Firma As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginPutniNalozi_PopulateGrid
            Return MyBase.Channel.BeginPutniNalozi_PopulateGrid(Firma, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPutniNalozi_PopulateGrid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndPutniNalozi_PopulateGrid
            Return MyBase.Channel.EndPutniNalozi_PopulateGrid(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads the layout {Firma, sMessage}, the same layout as PutniIno_PopulateGrid but going
        ''' to a different channel operation.
        ''' </summary>
        Private Function OnBeginPutniNalozi_PopulateGrid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim sMessage As String = CType(inValues(1),String)
            Return Me.BeginPutniNalozi_PopulateGrid(Firma, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns {message, DataSet}: index 0 holds the message and index 1 the DataSet.
        ''' </summary>
        Private Function OnEndPutniNalozi_PopulateGrid(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndPutniNalozi_PopulateGrid(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PutniNalozi_PopulateGridCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnPutniNalozi_PopulateGridCompleted(ByVal state As Object)
            If (Not (Me.PutniNalozi_PopulateGridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent PutniNalozi_PopulateGridCompleted(Me, New PutniNalozi_PopulateGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state, which forwards Nothing.
        ''' </summary>
        Public Overloads Sub PutniNalozi_PopulateGridAsync(ByVal Firma As String, ByVal sMessage As String)
            Me.PutniNalozi_PopulateGridAsync(Firma, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the PutniNalozi_PopulateGrid delegates and starts the call with the array {Firma,
        ''' sMessage}.
        ''' </summary>
        Public Overloads Sub PutniNalozi_PopulateGridAsync(ByVal Firma As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPutniNalozi_PopulateGridDelegate Is Nothing) Then
                Me.onBeginPutniNalozi_PopulateGridDelegate = AddressOf Me.OnBeginPutniNalozi_PopulateGrid
            End If
            If (Me.onEndPutniNalozi_PopulateGridDelegate Is Nothing) Then
                Me.onEndPutniNalozi_PopulateGridDelegate = AddressOf Me.OnEndPutniNalozi_PopulateGrid
            End If
            If (Me.onPutniNalozi_PopulateGridCompletedDelegate Is Nothing) Then
                Me.onPutniNalozi_PopulateGridCompletedDelegate = AddressOf Me.OnPutniNalozi_PopulateGridCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPutniNalozi_PopulateGridDelegate, New Object() {Firma, sMessage}, Me.onEndPutniNalozi_PopulateGridDelegate, Me.onPutniNalozi_PopulateGridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form that passes Firma, ID and sMessage to the service, returns the DataSet,
        ''' and writes the message back through ByRef.
        ''' </summary>
        Public Function PutniNalozi_Print(ByVal Firma As String, ByVal ID As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.PutniNalozi_Print
            Return MyBase.Channel.PutniNalozi_Print(Firma, ID, sMessage)
        End Function
        
        ''' <summary>
        ''' Raw asynchronous start for PutniNalozi_Print. The outgoing sMessage is sent as passed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPutniNalozi_Print(ByVal Firma As String, ByVal ID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginPutniNalozi_Print
            Return MyBase.Channel.BeginPutniNalozi_Print(Firma, ID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage through ByRef, or rethrows the failure of the
        ''' call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPutniNalozi_Print(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndPutniNalozi_Print
            Return MyBase.Channel.EndPutniNalozi_Print(sMessage, result)
        End Function
        
    End Class
    
End Namespace
