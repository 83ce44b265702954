' Forwards each operation of the ICloudRM service contract to the WCF channel that ClientBase
' manages, in three shapes per operation: a blocking call, a Begin/End pair built on IAsyncResult,
' and an event-based Async method. The Async shape hands ClientBase.InvokeAsync three adapters: an
' OnBegin function that unpacks a positional object array and calls the Begin method, an OnEnd
' function that calls the End method and wraps its result (plus any ByRef output) in an object
' array, and an OnCompleted routine that turns the posted completion data into a typed event. The
' adapter delegates are cached in fields on first use and reused by every later Async call.
' PopulateGridPredracunaZaServise works through a request/response object pair, with overloads
' that build the request from separate values and unpack the response.
Option Strict On
Option Explicit On


Namespace CloudRM
    
    Partial Public Class CloudRMClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM)
        Implements LineWin.CloudRM.ICloudRM
        
        ''' <summary>
        ''' Blocks the calling thread until the service replies; a communication failure or service
        ''' fault surfaces here as an exception thrown by the channel, not as a return value.
        ''' </summary>
        Public Function PrintFaktura_UCD(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.PrintFaktura_UCD
            Return MyBase.Channel.PrintFaktura_UCD(FirmaID, FazID, xSortirano)
        End Function
        
        ''' <summary>
        ''' Starts the call and returns at once; the returned IAsyncResult must later be handed to
        ''' EndPrintFaktura_UCD on this same client to obtain the DataSet, and the callback, when
        ''' given, runs once the reply is available.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrintFaktura_UCD(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPrintFaktura_UCD
            Return MyBase.Channel.BeginPrintFaktura_UCD(FirmaID, FazID, xSortirano, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the call started by BeginPrintFaktura_UCD if it has not finished yet, then
        ''' returns its DataSet or rethrows the failure that ended it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrintFaktura_UCD(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndPrintFaktura_UCD
            Return MyBase.Channel.EndPrintFaktura_UCD(result)
        End Function
        
        ''' <summary>
        ''' Adapter in the shape InvokeAsync expects: it reads the arguments by position, so index 0
        ''' is FirmaID, 1 is FazID and 2 is xSortirano, exactly the order PrintFaktura_UCDAsync
        ''' builds the array in; changing either side alone would feed the wrong values into the
        ''' call.
        ''' </summary>
        Private Function OnBeginPrintFaktura_UCD(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim FazID As Integer = CType(inValues(1),Integer)
            Dim xSortirano As String = CType(inValues(2),String)
            Return Me.BeginPrintFaktura_UCD(FirmaID, FazID, xSortirano, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Runs when the channel call completes; if EndPrintFaktura_UCD throws, InvokeAsync catches
        ''' the exception and reports it as the Error of the completion args instead of filling
        ''' Results, so handlers must check Error before reading the result. On success the DataSet
        ''' sits at index 0 of Results.
        ''' </summary>
        Private Function OnEndPrintFaktura_UCD(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPrintFaktura_UCD(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' InvokeAsync posts this routine through the AsyncOperation it created, so it runs on the
        ''' synchronization context that was current when PrintFaktura_UCDAsync was called, such as
        ''' a UI thread. The test on the event's backing field skips building args when no handler
        ''' is attached.
        ''' </summary>
        Private Sub OnPrintFaktura_UCDCompleted(ByVal state As Object)
            If (Not (Me.PrintFaktura_UCDCompletedEvent) Is Nothing) Then
                ' state is the InvokeAsyncCompletedEventArgs that ClientBase posts; its Results,
                ' Error, Cancelled and UserState are handed unchanged to the typed args raised to
                ' handlers.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrintFaktura_UCDCompleted(Me, New PrintFaktura_UCDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so handlers of overlapping calls
        ''' cannot tell them apart through UserState.
        ''' </summary>
        Public Overloads Sub PrintFaktura_UCDAsync(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String)
            Me.PrintFaktura_UCDAsync(FirmaID, FazID, xSortirano, Nothing)
        End Sub
        
        Public Overloads Sub PrintFaktura_UCDAsync(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String, ByVal userState As Object)
            ' The three adapter delegates are created on the first Async call and cached in
            ' fields, so later calls reuse the same instances instead of allocating new ones each
            ' time.
            If (Me.onBeginPrintFaktura_UCDDelegate Is Nothing) Then
                Me.onBeginPrintFaktura_UCDDelegate = AddressOf Me.OnBeginPrintFaktura_UCD
            End If
            If (Me.onEndPrintFaktura_UCDDelegate Is Nothing) Then
                Me.onEndPrintFaktura_UCDDelegate = AddressOf Me.OnEndPrintFaktura_UCD
            End If
            If (Me.onPrintFaktura_UCDCompletedDelegate Is Nothing) Then
                Me.onPrintFaktura_UCDCompletedDelegate = AddressOf Me.OnPrintFaktura_UCDCompleted
            End If
            ' For a call such as ("F1", 42, "A") the array is {"F1", 42, "A"};
            ' OnBeginPrintFaktura_UCD then reads FazID = 42 back from index 1. userState travels
            ' untouched to the completion args.
            MyBase.InvokeAsync(Me.onBeginPrintFaktura_UCDDelegate, New Object() {FirmaID, FazID, xSortirano}, Me.onEndPrintFaktura_UCDDelegate, Me.onPrintFaktura_UCDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form that returns the DataSet for one FazID; faults arrive as exceptions from
        ''' the channel.
        ''' </summary>
        Public Function PrintIzdatnica(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.PrintIzdatnica
            Return MyBase.Channel.PrintIzdatnica(FirmaID, FazID, xSortirano)
        End Function
        
        ''' <summary>
        ''' Begin half of the pair; its IAsyncResult is valid only for EndPrintIzdatnica on this
        ''' client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrintIzdatnica(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPrintIzdatnica
            Return MyBase.Channel.BeginPrintIzdatnica(FirmaID, FazID, xSortirano, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrintIzdatnica(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndPrintIzdatnica
            Return MyBase.Channel.EndPrintIzdatnica(result)
        End Function
        
        ''' <summary>
        ''' Index order 0 FirmaID, 1 FazID, 2 xSortirano must match the array built in
        ''' PrintIzdatnicaAsync.
        ''' </summary>
        Private Function OnBeginPrintIzdatnica(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim FazID As Integer = CType(inValues(1),Integer)
            Dim xSortirano As String = CType(inValues(2),String)
            Return Me.BeginPrintIzdatnica(FirmaID, FazID, xSortirano, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A failure thrown by EndPrintIzdatnica becomes the Error of the completion args; on
        ''' success the DataSet is Results(0).
        ''' </summary>
        Private Function OnEndPrintIzdatnica(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPrintIzdatnica(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs on the captured synchronization context and raises PrintIzdatnicaCompleted only
        ''' while at least one handler is attached.
        ''' </summary>
        Private Sub OnPrintIzdatnicaCompleted(ByVal state As Object)
            If (Not (Me.PrintIzdatnicaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrintIzdatnicaCompleted(Me, New PrintIzdatnicaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub PrintIzdatnicaAsync(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String)
            Me.PrintIzdatnicaAsync(FirmaID, FazID, xSortirano, Nothing)
        End Sub
        
        ''' <summary>
        ''' Delegates are cached on first use; each call still starts a separate service request,
        ''' and several may be in flight at once, told apart only by userState.
        ''' </summary>
        Public Overloads Sub PrintIzdatnicaAsync(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String, ByVal userState As Object)
            If (Me.onBeginPrintIzdatnicaDelegate Is Nothing) Then
                Me.onBeginPrintIzdatnicaDelegate = AddressOf Me.OnBeginPrintIzdatnica
            End If
            If (Me.onEndPrintIzdatnicaDelegate Is Nothing) Then
                Me.onEndPrintIzdatnicaDelegate = AddressOf Me.OnEndPrintIzdatnica
            End If
            If (Me.onPrintIzdatnicaCompletedDelegate Is Nothing) Then
                Me.onPrintIzdatnicaCompletedDelegate = AddressOf Me.OnPrintIzdatnicaCompleted
            End If
            ' The array order here is the contract with OnBeginPrintIzdatnica's positional reads.
            MyBase.InvokeAsync(Me.onBeginPrintIzdatnicaDelegate, New Object() {FirmaID, FazID, xSortirano}, Me.onEndPrintIzdatnicaDelegate, Me.onPrintIzdatnicaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes Fazovi as one string rather than a single FazID; the string goes to the service as
        ''' given, with no parsing or checking here.
        ''' </summary>
        Public Function PrintIzdatnica_Fazovi(ByVal FirmaID As String, ByVal Fazovi As String, ByVal xSortirano As String, ByVal Title As String, ByVal Vrsta As Short) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.PrintIzdatnica_Fazovi
            Return MyBase.Channel.PrintIzdatnica_Fazovi(FirmaID, Fazovi, xSortirano, Title, Vrsta)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrintIzdatnica_Fazovi(ByVal FirmaID As String, ByVal Fazovi As String, ByVal xSortirano As String, ByVal Title As String, ByVal Vrsta As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPrintIzdatnica_Fazovi
            Return MyBase.Channel.BeginPrintIzdatnica_Fazovi(FirmaID, Fazovi, xSortirano, Title, Vrsta, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrintIzdatnica_Fazovi(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndPrintIzdatnica_Fazovi
            Return MyBase.Channel.EndPrintIzdatnica_Fazovi(result)
        End Function
        
        ''' <summary>
        ''' Five positional reads: FirmaID, Fazovi, xSortirano, Title, then Vrsta at index 4, which
        ''' arrives boxed as a Short from PrintIzdatnica_FazoviAsync and converts back with CType.
        ''' </summary>
        Private Function OnBeginPrintIzdatnica_Fazovi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Fazovi As String = CType(inValues(1),String)
            Dim xSortirano As String = CType(inValues(2),String)
            Dim Title As String = CType(inValues(3),String)
            Dim Vrsta As Short = CType(inValues(4),Short)
            Return Me.BeginPrintIzdatnica_Fazovi(FirmaID, Fazovi, xSortirano, Title, Vrsta, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the DataSet as Results(0); an exception from the End call goes to the completion
        ''' args' Error instead.
        ''' </summary>
        Private Function OnEndPrintIzdatnica_Fazovi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPrintIzdatnica_Fazovi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises the typed event on the caller's synchronization context, and only when a handler
        ''' is attached.
        ''' </summary>
        Private Sub OnPrintIzdatnica_FazoviCompleted(ByVal state As Object)
            If (Not (Me.PrintIzdatnica_FazoviCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrintIzdatnica_FazoviCompleted(Me, New PrintIzdatnica_FazoviCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub PrintIzdatnica_FazoviAsync(ByVal FirmaID As String, ByVal Fazovi As String, ByVal xSortirano As String, ByVal Title As String, ByVal Vrsta As Short)
            Me.PrintIzdatnica_FazoviAsync(FirmaID, Fazovi, xSortirano, Title, Vrsta, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate caching as the other Async methods; the cached delegates belong to
        ''' this operation only.
        ''' </summary>
        Public Overloads Sub PrintIzdatnica_FazoviAsync(ByVal FirmaID As String, ByVal Fazovi As String, ByVal xSortirano As String, ByVal Title As String, ByVal Vrsta As Short, ByVal userState As Object)
            If (Me.onBeginPrintIzdatnica_FazoviDelegate Is Nothing) Then
                Me.onBeginPrintIzdatnica_FazoviDelegate = AddressOf Me.OnBeginPrintIzdatnica_Fazovi
            End If
            If (Me.onEndPrintIzdatnica_FazoviDelegate Is Nothing) Then
                Me.onEndPrintIzdatnica_FazoviDelegate = AddressOf Me.OnEndPrintIzdatnica_Fazovi
            End If
            If (Me.onPrintIzdatnica_FazoviCompletedDelegate Is Nothing) Then
                Me.onPrintIzdatnica_FazoviCompletedDelegate = AddressOf Me.OnPrintIzdatnica_FazoviCompleted
            End If
            ' Order {FirmaID, Fazovi, xSortirano, Title, Vrsta} must stay aligned with
            ' OnBeginPrintIzdatnica_Fazovi.
            MyBase.InvokeAsync(Me.onBeginPrintIzdatnica_FazoviDelegate, New Object() {FirmaID, Fazovi, xSortirano, Title, Vrsta}, Me.onEndPrintIzdatnica_FazoviDelegate, Me.onPrintIzdatnica_FazoviCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same parameters as PrintIzdatnica_Fazovi but a separate service operation with its own
        ''' contract method; the two are not interchangeable.
        ''' </summary>
        Public Function PrintIzdatnica_Fazovi_Rokovi(ByVal FirmaID As String, ByVal Fazovi As String, ByVal xSortirano As String, ByVal Title As String, ByVal Vrsta As Short) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.PrintIzdatnica_Fazovi_Rokovi
            Return MyBase.Channel.PrintIzdatnica_Fazovi_Rokovi(FirmaID, Fazovi, xSortirano, Title, Vrsta)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrintIzdatnica_Fazovi_Rokovi(ByVal FirmaID As String, ByVal Fazovi As String, ByVal xSortirano As String, ByVal Title As String, ByVal Vrsta As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPrintIzdatnica_Fazovi_Rokovi
            Return MyBase.Channel.BeginPrintIzdatnica_Fazovi_Rokovi(FirmaID, Fazovi, xSortirano, Title, Vrsta, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrintIzdatnica_Fazovi_Rokovi(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndPrintIzdatnica_Fazovi_Rokovi
            Return MyBase.Channel.EndPrintIzdatnica_Fazovi_Rokovi(result)
        End Function
        
        ''' <summary>
        ''' Reads five values by position; Vrsta at index 4 is the Short boxed by
        ''' PrintIzdatnica_Fazovi_RokoviAsync.
        ''' </summary>
        Private Function OnBeginPrintIzdatnica_Fazovi_Rokovi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Fazovi As String = CType(inValues(1),String)
            Dim xSortirano As String = CType(inValues(2),String)
            Dim Title As String = CType(inValues(3),String)
            Dim Vrsta As Short = CType(inValues(4),Short)
            Return Me.BeginPrintIzdatnica_Fazovi_Rokovi(FirmaID, Fazovi, xSortirano, Title, Vrsta, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Single-element result array: the DataSet at index 0, or an Error in the completion args
        ''' if the End call threw.
        ''' </summary>
        Private Function OnEndPrintIzdatnica_Fazovi_Rokovi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPrintIzdatnica_Fazovi_Rokovi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Converts the posted completion data into PrintIzdatnica_Fazovi_RokoviCompletedEventArgs
        ''' and raises it on the captured context when handlers exist.
        ''' </summary>
        Private Sub OnPrintIzdatnica_Fazovi_RokoviCompleted(ByVal state As Object)
            If (Not (Me.PrintIzdatnica_Fazovi_RokoviCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrintIzdatnica_Fazovi_RokoviCompleted(Me, New PrintIzdatnica_Fazovi_RokoviCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub PrintIzdatnica_Fazovi_RokoviAsync(ByVal FirmaID As String, ByVal Fazovi As String, ByVal xSortirano As String, ByVal Title As String, ByVal Vrsta As Short)
            Me.PrintIzdatnica_Fazovi_RokoviAsync(FirmaID, Fazovi, xSortirano, Title, Vrsta, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the three adapter delegates once, then starts the call through InvokeAsync.
        ''' </summary>
        Public Overloads Sub PrintIzdatnica_Fazovi_RokoviAsync(ByVal FirmaID As String, ByVal Fazovi As String, ByVal xSortirano As String, ByVal Title As String, ByVal Vrsta As Short, ByVal userState As Object)
            If (Me.onBeginPrintIzdatnica_Fazovi_RokoviDelegate Is Nothing) Then
                Me.onBeginPrintIzdatnica_Fazovi_RokoviDelegate = AddressOf Me.OnBeginPrintIzdatnica_Fazovi_Rokovi
            End If
            If (Me.onEndPrintIzdatnica_Fazovi_RokoviDelegate Is Nothing) Then
                Me.onEndPrintIzdatnica_Fazovi_RokoviDelegate = AddressOf Me.OnEndPrintIzdatnica_Fazovi_Rokovi
            End If
            If (Me.onPrintIzdatnica_Fazovi_RokoviCompletedDelegate Is Nothing) Then
                Me.onPrintIzdatnica_Fazovi_RokoviCompletedDelegate = AddressOf Me.OnPrintIzdatnica_Fazovi_RokoviCompleted
            End If
            ' Array order must match the reads in OnBeginPrintIzdatnica_Fazovi_Rokovi.
            MyBase.InvokeAsync(Me.onBeginPrintIzdatnica_Fazovi_RokoviDelegate, New Object() {FirmaID, Fazovi, xSortirano, Title, Vrsta}, Me.onEndPrintIzdatnica_Fazovi_RokoviDelegate, Me.onPrintIzdatnica_Fazovi_RokoviCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' sMessage is ByRef in both directions: its current value goes to the service, and the
        ''' channel overwrites it with the value the service sends back alongside the DataSet.
        ''' </summary>
        Public Function PrintIzdatnica_Fazovi_Rokovi_K_Metoda(ByVal FirmaID As String, ByVal Fazovi As String, ByVal xSortirano As String, ByVal Title As String, ByVal Vrsta As Short, ByVal Sklad As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.PrintIzdatnica_Fazovi_Rokovi_K_Metoda
            Return MyBase.Channel.PrintIzdatnica_Fazovi_Rokovi_K_Metoda(FirmaID, Fazovi, xSortirano, Title, Vrsta, Sklad, sMessage)
        End Function
        
        ''' <summary>
        ''' sMessage is passed into the request here, but the value the service returns for it is
        ''' delivered only through the ByRef parameter of EndPrintIzdatnica_Fazovi_Rokovi_K_Metoda.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrintIzdatnica_Fazovi_Rokovi_K_Metoda(ByVal FirmaID As String, ByVal Fazovi As String, ByVal xSortirano As String, ByVal Title As String, ByVal Vrsta As Short, ByVal Sklad As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPrintIzdatnica_Fazovi_Rokovi_K_Metoda
            Return MyBase.Channel.BeginPrintIzdatnica_Fazovi_Rokovi_K_Metoda(FirmaID, Fazovi, xSortirano, Title, Vrsta, Sklad, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage comes before the IAsyncResult, so a caller must supply a variable to receive
        ''' the returned message as well as the IAsyncResult from the Begin call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrintIzdatnica_Fazovi_Rokovi_K_Metoda(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndPrintIzdatnica_Fazovi_Rokovi_K_Metoda
            Return MyBase.Channel.EndPrintIzdatnica_Fazovi_Rokovi_K_Metoda(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Seven positional reads; Vrsta at index 4 and Sklad at index 5 are both boxed Shorts, and
        ''' sMessage at index 6 is only the input value sent to the service.
        ''' </summary>
        Private Function OnBeginPrintIzdatnica_Fazovi_Rokovi_K_Metoda(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Fazovi As String = CType(inValues(1),String)
            Dim xSortirano As String = CType(inValues(2),String)
            Dim Title As String = CType(inValues(3),String)
            Dim Vrsta As Short = CType(inValues(4),Short)
            Dim Sklad As Short = CType(inValues(5),Short)
            ' This local is passed ByRef to the Begin call, so any change made there stays inside
            ' this adapter; the returned message is picked up in
            ' OnEndPrintIzdatnica_Fazovi_Rokovi_K_Metoda.
            Dim sMessage As String = CType(inValues(6),String)
            Return Me.BeginPrintIzdatnica_Fazovi_Rokovi_K_Metoda(FirmaID, Fazovi, xSortirano, Title, Vrsta, Sklad, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndPrintIzdatnica_Fazovi_Rokovi_K_Metoda(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization(Of String) yields Nothing; the variable only needs
            ' a starting value before the End call fills it through ByRef.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndPrintIzdatnica_Fazovi_Rokovi_K_Metoda(sMessage, result)
            ' Order matters: Results(0) is the returned sMessage and Results(1) is the DataSet, so
            ' anything reading the completion Results must use these indices rather than index 0
            ' for the data.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Same pattern as the other completion routines; the two-element Results array is passed
        ''' as is to the typed event args.
        ''' </summary>
        Private Sub OnPrintIzdatnica_Fazovi_Rokovi_K_MetodaCompleted(ByVal state As Object)
            If (Not (Me.PrintIzdatnica_Fazovi_Rokovi_K_MetodaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrintIzdatnica_Fazovi_Rokovi_K_MetodaCompleted(Me, New PrintIzdatnica_Fazovi_Rokovi_K_MetodaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the blocking and Begin forms, sMessage is ByVal here; the caller's variable is
        ''' never updated, and the reply message reaches handlers only through the completion
        ''' Results.
        ''' </summary>
        Public Overloads Sub PrintIzdatnica_Fazovi_Rokovi_K_MetodaAsync(ByVal FirmaID As String, ByVal Fazovi As String, ByVal xSortirano As String, ByVal Title As String, ByVal Vrsta As Short, ByVal Sklad As Short, ByVal sMessage As String)
            Me.PrintIzdatnica_Fazovi_Rokovi_K_MetodaAsync(FirmaID, Fazovi, xSortirano, Title, Vrsta, Sklad, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates once, then starts the call with all seven inputs packed into
        ''' one array.
        ''' </summary>
        Public Overloads Sub PrintIzdatnica_Fazovi_Rokovi_K_MetodaAsync(ByVal FirmaID As String, ByVal Fazovi As String, ByVal xSortirano As String, ByVal Title As String, ByVal Vrsta As Short, ByVal Sklad As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPrintIzdatnica_Fazovi_Rokovi_K_MetodaDelegate Is Nothing) Then
                Me.onBeginPrintIzdatnica_Fazovi_Rokovi_K_MetodaDelegate = AddressOf Me.OnBeginPrintIzdatnica_Fazovi_Rokovi_K_Metoda
            End If
            If (Me.onEndPrintIzdatnica_Fazovi_Rokovi_K_MetodaDelegate Is Nothing) Then
                Me.onEndPrintIzdatnica_Fazovi_Rokovi_K_MetodaDelegate = AddressOf Me.OnEndPrintIzdatnica_Fazovi_Rokovi_K_Metoda
            End If
            If (Me.onPrintIzdatnica_Fazovi_Rokovi_K_MetodaCompletedDelegate Is Nothing) Then
                Me.onPrintIzdatnica_Fazovi_Rokovi_K_MetodaCompletedDelegate = AddressOf Me.OnPrintIzdatnica_Fazovi_Rokovi_K_MetodaCompleted
            End If
            ' {FirmaID, Fazovi, xSortirano, Title, Vrsta, Sklad, sMessage} must keep the order
            ' read in OnBeginPrintIzdatnica_Fazovi_Rokovi_K_Metoda, where Sklad is index 5 and
            ' sMessage index 6.
            MyBase.InvokeAsync(Me.onBeginPrintIzdatnica_Fazovi_Rokovi_K_MetodaDelegate, New Object() {FirmaID, Fazovi, xSortirano, Title, Vrsta, Sklad, sMessage}, Me.onEndPrintIzdatnica_Fazovi_Rokovi_K_MetodaDelegate, Me.onPrintIzdatnica_Fazovi_Rokovi_K_MetodaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns a String rather than a DataSet; the value comes straight from the channel, with
        ''' no parsing or checking here.
        ''' </summary>
        Public Function LoadJobByID(ByVal FirmaID As String, ByVal FazID As Integer) As String Implements LineWin.CloudRM.ICloudRM.LoadJobByID
            Return MyBase.Channel.LoadJobByID(FirmaID, FazID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLoadJobByID(ByVal FirmaID As String, ByVal FazID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginLoadJobByID
            Return MyBase.Channel.BeginLoadJobByID(FirmaID, FazID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLoadJobByID(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndLoadJobByID
            Return MyBase.Channel.EndLoadJobByID(result)
        End Function
        
        ''' <summary>
        ''' Two positional reads: FirmaID at index 0 and FazID at index 1, matching the array built
        ''' in LoadJobByIDAsync.
        ''' </summary>
        Private Function OnBeginLoadJobByID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim FazID As Integer = CType(inValues(1),Integer)
            Return Me.BeginLoadJobByID(FirmaID, FazID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The String result becomes Results(0); a failure from EndLoadJobByID is reported as the
        ''' completion args' Error.
        ''' </summary>
        Private Function OnEndLoadJobByID(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndLoadJobByID(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises LoadJobByIDCompleted on the context captured when LoadJobByIDAsync was called,
        ''' only when a handler is attached.
        ''' </summary>
        Private Sub OnLoadJobByIDCompleted(ByVal state As Object)
            If (Not (Me.LoadJobByIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent LoadJobByIDCompleted(Me, New LoadJobByIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub LoadJobByIDAsync(ByVal FirmaID As String, ByVal FazID As Integer)
            Me.LoadJobByIDAsync(FirmaID, FazID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the three adapter delegates on first use and reuses them afterwards.
        ''' </summary>
        Public Overloads Sub LoadJobByIDAsync(ByVal FirmaID As String, ByVal FazID As Integer, ByVal userState As Object)
            If (Me.onBeginLoadJobByIDDelegate Is Nothing) Then
                Me.onBeginLoadJobByIDDelegate = AddressOf Me.OnBeginLoadJobByID
            End If
            If (Me.onEndLoadJobByIDDelegate Is Nothing) Then
                Me.onEndLoadJobByIDDelegate = AddressOf Me.OnEndLoadJobByID
            End If
            If (Me.onLoadJobByIDCompletedDelegate Is Nothing) Then
                Me.onLoadJobByIDCompletedDelegate = AddressOf Me.OnLoadJobByIDCompleted
            End If
            ' For ("F1", 7) the array is {"F1", 7}, which OnBeginLoadJobByID reads back as FirmaID
            ' "F1" and FazID 7.
            MyBase.InvokeAsync(Me.onBeginLoadJobByIDDelegate, New Object() {FirmaID, FazID}, Me.onEndLoadJobByIDDelegate, Me.onLoadJobByIDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Looks a job up by name and returns the service's String answer unchanged.
        ''' </summary>
        Public Function LoadJobNameByName(ByVal FirmaID As String, ByVal jobName As String) As String Implements LineWin.CloudRM.ICloudRM.LoadJobNameByName
            Return MyBase.Channel.LoadJobNameByName(FirmaID, jobName)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLoadJobNameByName(ByVal FirmaID As String, ByVal jobName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginLoadJobNameByName
            Return MyBase.Channel.BeginLoadJobNameByName(FirmaID, jobName, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLoadJobNameByName(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndLoadJobNameByName
            Return MyBase.Channel.EndLoadJobNameByName(result)
        End Function
        
        ''' <summary>
        ''' FirmaID at index 0 and jobName at index 1, the order LoadJobNameByNameAsync uses.
        ''' </summary>
        Private Function OnBeginLoadJobNameByName(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim jobName As String = CType(inValues(1),String)
            Return Me.BeginLoadJobNameByName(FirmaID, jobName, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The String result is Results(0); an exception from the End call goes to Error instead.
        ''' </summary>
        Private Function OnEndLoadJobNameByName(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndLoadJobNameByName(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises the typed completion event on the captured context, and only when handlers exist.
        ''' </summary>
        Private Sub OnLoadJobNameByNameCompleted(ByVal state As Object)
            If (Not (Me.LoadJobNameByNameCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent LoadJobNameByNameCompleted(Me, New LoadJobNameByNameCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub LoadJobNameByNameAsync(ByVal FirmaID As String, ByVal jobName As String)
            Me.LoadJobNameByNameAsync(FirmaID, jobName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily caches the delegates, then starts the call through InvokeAsync with userState
        ''' passed through.
        ''' </summary>
        Public Overloads Sub LoadJobNameByNameAsync(ByVal FirmaID As String, ByVal jobName As String, ByVal userState As Object)
            If (Me.onBeginLoadJobNameByNameDelegate Is Nothing) Then
                Me.onBeginLoadJobNameByNameDelegate = AddressOf Me.OnBeginLoadJobNameByName
            End If
            If (Me.onEndLoadJobNameByNameDelegate Is Nothing) Then
                Me.onEndLoadJobNameByNameDelegate = AddressOf Me.OnEndLoadJobNameByName
            End If
            If (Me.onLoadJobNameByNameCompletedDelegate Is Nothing) Then
                Me.onLoadJobNameByNameCompletedDelegate = AddressOf Me.OnLoadJobNameByNameCompleted
            End If
            ' Argument order here and in OnBeginLoadJobNameByName must stay identical.
            MyBase.InvokeAsync(Me.onBeginLoadJobNameByNameDelegate, New Object() {FirmaID, jobName}, Me.onEndLoadJobNameByNameDelegate, Me.onLoadJobNameByNameCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request/response form: all inputs travel inside one RobnoPopulateRequest and all outputs
        ''' come back inside one RobnoResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridPredracunaZaServise(ByVal request As LineWin.CloudRM.RobnoPopulateRequest) As LineWin.CloudRM.RobnoResponse Implements LineWin.CloudRM.ICloudRM.PopulateGridPredracunaZaServise
            Return MyBase.Channel.PopulateGridPredracunaZaServise(request)
        End Function
        
        ''' <summary>
        ''' Convenience overload that hides the request/response objects; sMessage is Out, so its
        ''' incoming value is ignored and it is always assigned from the response before the table
        ''' is returned.
        ''' </summary>
        Public Function PopulateGridPredracunaZaServise(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataTable
            ' Each parameter is assigned to the request member of the same name; a value left
            ' unassigned would go out as that member's default.
            Dim inValue As LineWin.CloudRM.RobnoPopulateRequest = New LineWin.CloudRM.RobnoPopulateRequest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            ' Calls through the ICloudRM interface so the request reaches the Implements method
            ' above, which hands it to the channel.
            Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).PopulateGridPredracunaZaServise(inValue)
            ' The response carries both outputs: sMessage goes back to the caller's Out variable,
            ' and retDS becomes the return value.
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Begin half for the request/response form; EndPopulateGridPredracunaZaServise returns the
        ''' whole RobnoResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridPredracunaZaServise(ByVal request As LineWin.CloudRM.RobnoPopulateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPopulateGridPredracunaZaServise
            Return MyBase.Channel.BeginPopulateGridPredracunaZaServise(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same RobnoPopulateRequest as the blocking convenience overload, then starts
        ''' the call asynchronously.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridPredracunaZaServise(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM.RobnoPopulateRequest = New LineWin.CloudRM.RobnoPopulateRequest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            ' Routes through the interface method so the request reaches the channel's Begin
            ' operation; the matching End call must be made on this client with the returned
            ' IAsyncResult.
            Return CType(Me,LineWin.CloudRM.ICloudRM).BeginPopulateGridPredracunaZaServise(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the whole RobnoResponse, so the caller reads sMessage and retDS from it
        ''' directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridPredracunaZaServise(ByVal result As System.IAsyncResult) As LineWin.CloudRM.RobnoResponse Implements LineWin.CloudRM.ICloudRM.EndPopulateGridPredracunaZaServise
            Return MyBase.Channel.EndPopulateGridPredracunaZaServise(result)
        End Function
    End Class
End Namespace
