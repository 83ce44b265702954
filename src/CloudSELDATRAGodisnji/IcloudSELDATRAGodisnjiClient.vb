' Wraps the IcloudSELDATRAGodisnji contract in a ClientBase proxy that offers each of its five
' operations in three calling styles. The plain method calls the channel and blocks until it
' returns. The Begin/End pair forwards the IAsyncResult pattern to the channel. The ...Async
' method runs the call through ClientBase.InvokeAsync and reports back through a ...Completed
' event. For that event style, a private OnBegin function unpacks an object array into typed
' arguments, an OnEnd function packs the reply into an object array, and an On...Completed sub
' turns ClientBase's InvokeAsyncCompletedEventArgs into the operation's own event arguments. Each
' operation's three delegates are created on its first Async call and then reused by the same
' client instance.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Threading


Namespace CloudSELDATRAGodisnji
    '''<summary>
    '''Predložak za interakciju sa WCF uslugom IcloudSELDATRAGodisnji
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class IcloudSELDATRAGodisnjiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudSELDATRAGodisnji.IcloudSELDATRAGodisnji)
        Implements LineWin.CloudSELDATRAGodisnji.IcloudSELDATRAGodisnji
        
        ''' <summary>
        ''' Each operation has three cached delegates: the begin adapter, the end adapter and the
        ''' completion callback. They stay Nothing until the matching Async method first runs.
        ''' </summary>
        Private onBeginGO_PopulateGridDelegate As BeginOperationDelegate
        
        Private onEndGO_PopulateGridDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' This is a SendOrPostCallback because InvokeAsync posts the completion through the async
        ''' operation's synchronization context rather than calling it directly on the I/O thread.
        ''' </summary>
        Private onGO_PopulateGridCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGO_DeleteIzvjestajDelegate As BeginOperationDelegate
        
        Private onEndGO_DeleteIzvjestajDelegate As EndOperationDelegate
        
        Private onGO_DeleteIzvjestajCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGO_SaveIzvjestajDelegate As BeginOperationDelegate
        
        Private onEndGO_SaveIzvjestajDelegate As EndOperationDelegate
        
        Private onGO_SaveIzvjestajCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGO_GetFormulaDelegate As BeginOperationDelegate
        
        Private onEndGO_GetFormulaDelegate As EndOperationDelegate
        
        Private onGO_GetFormulaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGO_PopulateAllDelegate As BeginOperationDelegate
        
        Private onEndGO_PopulateAllDelegate As EndOperationDelegate
        
        Private onGO_PopulateAllCompletedDelegate As System.Threading.SendOrPostCallback
        
        '''<summary>
        '''Povratni poziv koji će se izvršiti kad se dogodi događaj GO_PopulateGridCompleted.
        '''</summary>
        Public Event GO_PopulateGridCompleted As System.EventHandler(Of GO_PopulateGridCompletedEventArgs)
        
        '''<summary>
        '''Povratni poziv koji će se izvršiti kad se dogodi događaj GO_DeleteIzvjestajCompleted.
        '''</summary>
        Public Event GO_DeleteIzvjestajCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        '''<summary>
        '''Povratni poziv koji će se izvršiti kad se dogodi događaj GO_SaveIzvjestajCompleted.
        '''</summary>
        Public Event GO_SaveIzvjestajCompleted As System.EventHandler(Of GO_SaveIzvjestajCompletedEventArgs)
        
        '''<summary>
        '''Povratni poziv koji će se izvršiti kad se dogodi događaj GO_GetFormulaCompleted.
        '''</summary>
        Public Event GO_GetFormulaCompleted As System.EventHandler(Of GO_GetFormulaCompletedEventArgs)
        
        '''<summary>
        '''Povratni poziv koji će se izvršiti kad se dogodi događaj GO_PopulateAllCompleted.
        '''</summary>
        Public Event GO_PopulateAllCompleted As System.EventHandler(Of GO_PopulateAllCompletedEventArgs)
        
        ''' <summary>
        ''' With no arguments, the base class takes its endpoint from the application configuration.
        ''' The other overloads name a configured endpoint, override its address, or supply the
        ''' binding and address directly without configuration.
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
        ''' Blocks until the channel call returns; a fault or communication error surfaces as an
        ''' exception from this call.
        ''' </summary>
        Public Function GO_PopulateGrid(ByVal GRU As String) As System.Data.DataSet Implements LineWin.CloudSELDATRAGodisnji.IcloudSELDATRAGodisnji.GO_PopulateGrid
            Return MyBase.Channel.GO_PopulateGrid(GRU)
        End Function
        
        ''' <summary>
        ''' Starts the call and returns at once. The returned IAsyncResult must be passed to
        ''' EndGO_PopulateGrid to obtain the DataSet or the exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGO_PopulateGrid(ByVal GRU As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSELDATRAGodisnji.IcloudSELDATRAGodisnji.BeginGO_PopulateGrid
            Return MyBase.Channel.BeginGO_PopulateGrid(GRU, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGO_PopulateGrid(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudSELDATRAGodisnji.IcloudSELDATRAGodisnji.EndGO_PopulateGrid
            Return MyBase.Channel.EndGO_PopulateGrid(result)
        End Function
        
        ''' <summary>
        ''' Begin adapter for InvokeAsync. inValues is the array built in GO_PopulateGridAsync, so
        ''' index 0 holds GRU; changing that array's layout requires changing this cast.
        ''' </summary>
        Private Function OnBeginGO_PopulateGrid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim GRU4 As String = CType(inValues(0),String)
            Return Me.BeginGO_PopulateGrid(GRU4, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the DataSet in a one-element array, which reaches the completion callback as
        ''' e.Results with the DataSet at index 0.
        ''' </summary>
        Private Function OnEndGO_PopulateGrid(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndGO_PopulateGrid(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs as the completion callback. Its state is the InvokeAsyncCompletedEventArgs built by
        ''' ClientBase, carrying the results array, the error, the cancellation flag and the user
        ''' state.
        ''' </summary>
        Private Sub OnGO_PopulateGridCompleted(ByVal state As Object)
            ' GO_PopulateGridCompletedEvent is the backing field VB creates for the event. When no
            ' handler is attached, no event arguments are built and the result is dropped.
            If (Not (Me.GO_PopulateGridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSELDATRAGodisnji.IcloudSELDATRAGodisnji).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSELDATRAGodisnji.IcloudSELDATRAGodisnji).InvokeAsyncCompletedEventArgs)
                RaiseEvent GO_PopulateGridCompleted(Me, New GO_PopulateGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so handlers cannot tell apart several calls made through
        ''' this overload.
        ''' </summary>
        Public Overloads Sub GO_PopulateGridAsync(ByVal GRU As String)
            Me.GO_PopulateGridAsync(GRU, Nothing)
        End Sub
        
        ''' <summary>
        ''' Delegates are created only while their fields are Nothing, so repeated calls on one
        ''' client reuse them. InvokeAsync then calls the begin adapter with the argument array, the
        ''' end adapter when the reply arrives, and finally the completion callback.
        ''' </summary>
        Public Overloads Sub GO_PopulateGridAsync(ByVal GRU As String, ByVal userState As Object)
            If (Me.onBeginGO_PopulateGridDelegate Is Nothing) Then
                Me.onBeginGO_PopulateGridDelegate = AddressOf Me.OnBeginGO_PopulateGrid
            End If
            If (Me.onEndGO_PopulateGridDelegate Is Nothing) Then
                Me.onEndGO_PopulateGridDelegate = AddressOf Me.OnEndGO_PopulateGrid
            End If
            If (Me.onGO_PopulateGridCompletedDelegate Is Nothing) Then
                Me.onGO_PopulateGridCompletedDelegate = AddressOf Me.OnGO_PopulateGridCompleted
            End If
            ' GRU is placed alone in the argument array, which is the layout
            ' OnBeginGO_PopulateGrid reads at index 0.
            MyBase.InvokeAsync(Me.onBeginGO_PopulateGridDelegate, New Object() {GRU}, Me.onEndGO_PopulateGridDelegate, Me.onGO_PopulateGridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns no value; a failure still surfaces as an exception from the channel call.
        ''' </summary>
        Public Sub GO_DeleteIzvjestaj(ByVal IzvjestajID As Integer) Implements LineWin.CloudSELDATRAGodisnji.IcloudSELDATRAGodisnji.GO_DeleteIzvjestaj
            MyBase.Channel.GO_DeleteIzvjestaj(IzvjestajID)
        End Sub
        
        ''' <summary>
        ''' Starts the delete and returns at once. EndGO_DeleteIzvjestaj must be given the returned
        ''' IAsyncResult to complete the call and observe any exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGO_DeleteIzvjestaj(ByVal IzvjestajID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSELDATRAGodisnji.IcloudSELDATRAGodisnji.BeginGO_DeleteIzvjestaj
            Return MyBase.Channel.BeginGO_DeleteIzvjestaj(IzvjestajID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndGO_DeleteIzvjestaj(ByVal result As System.IAsyncResult) Implements LineWin.CloudSELDATRAGodisnji.IcloudSELDATRAGodisnji.EndGO_DeleteIzvjestaj
            MyBase.Channel.EndGO_DeleteIzvjestaj(result)
        End Sub
        
        ''' <summary>
        ''' Unboxes IzvjestajID from index 0 with CType, so the array built in
        ''' GO_DeleteIzvjestajAsync must hold an Integer there.
        ''' </summary>
        Private Function OnBeginGO_DeleteIzvjestaj(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim IzvjestajID6 As Integer = CType(inValues(0),Integer)
            Return Me.BeginGO_DeleteIzvjestaj(IzvjestajID6, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing because the operation has no result; the completion callback for this
        ''' operation therefore never reads e.Results.
        ''' </summary>
        Private Function OnEndGO_DeleteIzvjestaj(ByVal result As System.IAsyncResult) As Object()
            Me.EndGO_DeleteIzvjestaj(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Completion callback for the delete. Like the other callbacks, it builds event arguments
        ''' only when a handler is attached.
        ''' </summary>
        Private Sub OnGO_DeleteIzvjestajCompleted(ByVal state As Object)
            If (Not (Me.GO_DeleteIzvjestajCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSELDATRAGodisnji.IcloudSELDATRAGodisnji).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSELDATRAGodisnji.IcloudSELDATRAGodisnji).InvokeAsyncCompletedEventArgs)
                ' Uses the plain AsyncCompletedEventArgs since there is no result to carry;
                ' handlers see only the error, the cancellation flag and the user state.
                RaiseEvent GO_DeleteIzvjestajCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub GO_DeleteIzvjestajAsync(ByVal IzvjestajID As Integer)
            Me.GO_DeleteIzvjestajAsync(IzvjestajID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other Async methods. Without an attached
        ''' GO_DeleteIzvjestajCompleted handler, any error from the call goes unreported.
        ''' </summary>
        Public Overloads Sub GO_DeleteIzvjestajAsync(ByVal IzvjestajID As Integer, ByVal userState As Object)
            If (Me.onBeginGO_DeleteIzvjestajDelegate Is Nothing) Then
                Me.onBeginGO_DeleteIzvjestajDelegate = AddressOf Me.OnBeginGO_DeleteIzvjestaj
            End If
            If (Me.onEndGO_DeleteIzvjestajDelegate Is Nothing) Then
                Me.onEndGO_DeleteIzvjestajDelegate = AddressOf Me.OnEndGO_DeleteIzvjestaj
            End If
            If (Me.onGO_DeleteIzvjestajCompletedDelegate Is Nothing) Then
                Me.onGO_DeleteIzvjestajCompletedDelegate = AddressOf Me.OnGO_DeleteIzvjestajCompleted
            End If
            ' IzvjestajID is boxed into a one-element array that OnBeginGO_DeleteIzvjestaj
            ' unboxes.
            MyBase.InvokeAsync(Me.onBeginGO_DeleteIzvjestajDelegate, New Object() {IzvjestajID}, Me.onEndGO_DeleteIzvjestajDelegate, Me.onGO_DeleteIzvjestajCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends all four values in one call and returns the string from the channel.
        ''' </summary>
        Public Function GO_SaveIzvjestaj(ByVal IzvjestajID As Integer, ByVal GRU As String, ByVal RBR As Integer, ByVal Formula As String) As String Implements LineWin.CloudSELDATRAGodisnji.IcloudSELDATRAGodisnji.GO_SaveIzvjestaj
            Return MyBase.Channel.GO_SaveIzvjestaj(IzvjestajID, GRU, RBR, Formula)
        End Function
        
        ''' <summary>
        ''' Begin half of the save. The string result is only available from EndGO_SaveIzvjestaj.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGO_SaveIzvjestaj(ByVal IzvjestajID As Integer, ByVal GRU As String, ByVal RBR As Integer, ByVal Formula As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSELDATRAGodisnji.IcloudSELDATRAGodisnji.BeginGO_SaveIzvjestaj
            Return MyBase.Channel.BeginGO_SaveIzvjestaj(IzvjestajID, GRU, RBR, Formula, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGO_SaveIzvjestaj(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSELDATRAGodisnji.IcloudSELDATRAGodisnji.EndGO_SaveIzvjestaj
            Return MyBase.Channel.EndGO_SaveIzvjestaj(result)
        End Function
        
        ''' <summary>
        ''' The index order is IzvjestajID, GRU, RBR, Formula, matching the array in
        ''' GO_SaveIzvjestajAsync. For example, GO_SaveIzvjestajAsync(5, "A", 2, "X") builds {5,
        ''' "A", 2, "X"}, and this method reads back 5, "A", 2 and "X" in that order. An Integer
        ''' slot holding a value CType cannot convert to Integer throws here.
        ''' </summary>
        Private Function OnBeginGO_SaveIzvjestaj(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim IzvjestajID8 As Integer = CType(inValues(0),Integer)
            Dim GRU9 As String = CType(inValues(1),String)
            Dim RBR10 As Integer = CType(inValues(2),Integer)
            Dim Formula11 As String = CType(inValues(3),String)
            Return Me.BeginGO_SaveIzvjestaj(IzvjestajID8, GRU9, RBR10, Formula11, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Puts the returned string at index 0 of the results array handed to the completion
        ''' callback.
        ''' </summary>
        Private Function OnEndGO_SaveIzvjestaj(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndGO_SaveIzvjestaj(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Passes e.Results to GO_SaveIzvjestajCompletedEventArgs together with the error, the
        ''' cancellation flag and the user state.
        ''' </summary>
        Private Sub OnGO_SaveIzvjestajCompleted(ByVal state As Object)
            If (Not (Me.GO_SaveIzvjestajCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSELDATRAGodisnji.IcloudSELDATRAGodisnji).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSELDATRAGodisnji.IcloudSELDATRAGodisnji).InvokeAsyncCompletedEventArgs)
                RaiseEvent GO_SaveIzvjestajCompleted(Me, New GO_SaveIzvjestajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload with no user state; it forwards to the five-argument overload.
        ''' </summary>
        Public Overloads Sub GO_SaveIzvjestajAsync(ByVal IzvjestajID As Integer, ByVal GRU As String, ByVal RBR As Integer, ByVal Formula As String)
            Me.GO_SaveIzvjestajAsync(IzvjestajID, GRU, RBR, Formula, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate fields are checked and set without locking, so the first concurrent Async
        ''' calls on one client may each assign a delegate; every assigned delegate points to the
        ''' same method.
        ''' </summary>
        Public Overloads Sub GO_SaveIzvjestajAsync(ByVal IzvjestajID As Integer, ByVal GRU As String, ByVal RBR As Integer, ByVal Formula As String, ByVal userState As Object)
            If (Me.onBeginGO_SaveIzvjestajDelegate Is Nothing) Then
                Me.onBeginGO_SaveIzvjestajDelegate = AddressOf Me.OnBeginGO_SaveIzvjestaj
            End If
            If (Me.onEndGO_SaveIzvjestajDelegate Is Nothing) Then
                Me.onEndGO_SaveIzvjestajDelegate = AddressOf Me.OnEndGO_SaveIzvjestaj
            End If
            If (Me.onGO_SaveIzvjestajCompletedDelegate Is Nothing) Then
                Me.onGO_SaveIzvjestajCompletedDelegate = AddressOf Me.OnGO_SaveIzvjestajCompleted
            End If
            ' The array order here must match the indexes read in OnBeginGO_SaveIzvjestaj.
            MyBase.InvokeAsync(Me.onBeginGO_SaveIzvjestajDelegate, New Object() {IzvjestajID, GRU, RBR, Formula}, Me.onEndGO_SaveIzvjestajDelegate, Me.onGO_SaveIzvjestajCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks until the channel returns the string for the given GRU and Rbr.
        ''' </summary>
        Public Function GO_GetFormula(ByVal GRU As String, ByVal Rbr As Integer) As String Implements LineWin.CloudSELDATRAGodisnji.IcloudSELDATRAGodisnji.GO_GetFormula
            Return MyBase.Channel.GO_GetFormula(GRU, Rbr)
        End Function
        
        ''' <summary>
        ''' Begin half of the lookup; pair it with EndGO_GetFormula to get the string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGO_GetFormula(ByVal GRU As String, ByVal Rbr As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSELDATRAGodisnji.IcloudSELDATRAGodisnji.BeginGO_GetFormula
            Return MyBase.Channel.BeginGO_GetFormula(GRU, Rbr, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGO_GetFormula(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSELDATRAGodisnji.IcloudSELDATRAGodisnji.EndGO_GetFormula
            Return MyBase.Channel.EndGO_GetFormula(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is GRU and index 1 is Rbr, in the order GO_GetFormulaAsync builds the array.
        ''' </summary>
        Private Function OnBeginGO_GetFormula(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim GRU14 As String = CType(inValues(0),String)
            Dim Rbr15 As Integer = CType(inValues(1),Integer)
            Return Me.BeginGO_GetFormula(GRU14, Rbr15, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the returned string for InvokeAsync, which expects an object array from the end
        ''' adapter.
        ''' </summary>
        Private Function OnEndGO_GetFormula(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndGO_GetFormula(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GO_GetFormulaCompleted with the results, error, cancellation flag and user state
        ''' taken from ClientBase's arguments.
        ''' </summary>
        Private Sub OnGO_GetFormulaCompleted(ByVal state As Object)
            If (Not (Me.GO_GetFormulaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSELDATRAGodisnji.IcloudSELDATRAGodisnji).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSELDATRAGodisnji.IcloudSELDATRAGodisnji).InvokeAsyncCompletedEventArgs)
                RaiseEvent GO_GetFormulaCompleted(Me, New GO_GetFormulaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the three-argument overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GO_GetFormulaAsync(ByVal GRU As String, ByVal Rbr As Integer)
            Me.GO_GetFormulaAsync(GRU, Rbr, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the three delegates on first use, then starts the call through InvokeAsync.
        ''' </summary>
        Public Overloads Sub GO_GetFormulaAsync(ByVal GRU As String, ByVal Rbr As Integer, ByVal userState As Object)
            If (Me.onBeginGO_GetFormulaDelegate Is Nothing) Then
                Me.onBeginGO_GetFormulaDelegate = AddressOf Me.OnBeginGO_GetFormula
            End If
            If (Me.onEndGO_GetFormulaDelegate Is Nothing) Then
                Me.onEndGO_GetFormulaDelegate = AddressOf Me.OnEndGO_GetFormula
            End If
            If (Me.onGO_GetFormulaCompletedDelegate Is Nothing) Then
                Me.onGO_GetFormulaCompletedDelegate = AddressOf Me.OnGO_GetFormulaCompleted
            End If
            ' GRU and Rbr are boxed in this order; OnBeginGO_GetFormula depends on it.
            MyBase.InvokeAsync(Me.onBeginGO_GetFormulaDelegate, New Object() {GRU, Rbr}, Me.onEndGO_GetFormulaDelegate, Me.onGO_GetFormulaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes no arguments and blocks until the channel returns the DataSet.
        ''' </summary>
        Public Function GO_PopulateAll() As System.Data.DataSet Implements LineWin.CloudSELDATRAGodisnji.IcloudSELDATRAGodisnji.GO_PopulateAll
            Return MyBase.Channel.GO_PopulateAll
        End Function
        
        ''' <summary>
        ''' Begin half of the parameterless call; EndGO_PopulateAll returns the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGO_PopulateAll(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSELDATRAGodisnji.IcloudSELDATRAGodisnji.BeginGO_PopulateAll
            Return MyBase.Channel.BeginGO_PopulateAll(callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGO_PopulateAll(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudSELDATRAGodisnji.IcloudSELDATRAGodisnji.EndGO_PopulateAll
            Return MyBase.Channel.EndGO_PopulateAll(result)
        End Function
        
        ''' <summary>
        ''' inValues is not read here, because GO_PopulateAllAsync passes Nothing as the argument
        ''' array; indexing it would throw.
        ''' </summary>
        Private Function OnBeginGO_PopulateAll(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginGO_PopulateAll(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the DataSet in a one-element array for the completion callback.
        ''' </summary>
        Private Function OnEndGO_PopulateAll(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndGO_PopulateAll(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GO_PopulateAllCompleted only when a handler is attached; otherwise the DataSet is
        ''' discarded.
        ''' </summary>
        Private Sub OnGO_PopulateAllCompleted(ByVal state As Object)
            If (Not (Me.GO_PopulateAllCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSELDATRAGodisnji.IcloudSELDATRAGodisnji).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSELDATRAGodisnji.IcloudSELDATRAGodisnji).InvokeAsyncCompletedEventArgs)
                RaiseEvent GO_PopulateAllCompleted(Me, New GO_PopulateAllCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the overload taking userState, passing Nothing.
        ''' </summary>
        Public Overloads Sub GO_PopulateAllAsync()
            Me.GO_PopulateAllAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other Async methods, reused by later calls on this
        ''' client.
        ''' </summary>
        Public Overloads Sub GO_PopulateAllAsync(ByVal userState As Object)
            If (Me.onBeginGO_PopulateAllDelegate Is Nothing) Then
                Me.onBeginGO_PopulateAllDelegate = AddressOf Me.OnBeginGO_PopulateAll
            End If
            If (Me.onEndGO_PopulateAllDelegate Is Nothing) Then
                Me.onEndGO_PopulateAllDelegate = AddressOf Me.OnEndGO_PopulateAll
            End If
            If (Me.onGO_PopulateAllCompletedDelegate Is Nothing) Then
                Me.onGO_PopulateAllCompletedDelegate = AddressOf Me.OnGO_PopulateAllCompleted
            End If
            ' Nothing is passed in place of an argument array, since the operation takes no
            ' arguments and its begin adapter ignores inValues.
            MyBase.InvokeAsync(Me.onBeginGO_PopulateAllDelegate, Nothing, Me.onEndGO_PopulateAllDelegate, Me.onGO_PopulateAllCompletedDelegate, userState)
        End Sub
    End Class
    
End Namespace
