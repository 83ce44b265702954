' Client-side operations for a WCF service contract, each offered in three calling styles that all
' reach the same channel call. Synchronous methods forward to the channel and block until the
' reply arrives. Begin/End pairs forward the asynchronous-pattern calls unchanged. The event-based
' Async methods pack their arguments into an object array and give ClientBase.InvokeAsync three
' cached delegates: a begin handler that unpacks the array by index and calls Begin, an end
' handler that calls End and packs the out value and return value into a results array, and a
' completed handler that raises the matching Completed event with those results.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.ServiceModel

Namespace CloudAlati
    
    Partial Public Class CloudAlatiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati)
        Implements LineWin.CloudAlati.ICloudAlati
        
        ''' <summary>
        ''' Passes Nothing as userState, so the completed event reports Nothing in UserState.
        ''' Callers that run several saves at once and need to tell the completions apart should use
        ''' the overload that takes userState.
        ''' </summary>
        Public Sub PutniTeretni_SnimiAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As Global.System.Data.DataSet, ByVal sMessage As String)
            Me.PutniTeretni_SnimiAsync(Firma, isNew, DS, sMessage, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Each of the three delegates is created on the first call and kept in a field, so later
        ''' calls on the same client reuse it. The four values are placed in the array in the order
        ''' the begin handler behind onBeginPutniTeretni_SnimiDelegate reads them by index.
        ''' Reordering them here without changing that handler would hand values to the wrong
        ''' parameters.
        ''' </summary>
        Public Sub PutniTeretni_SnimiAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As Global.System.Data.DataSet, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPutniTeretni_SnimiDelegate Is Nothing) Then
                Me.onBeginPutniTeretni_SnimiDelegate = AddressOf Me.OnBeginPutniTeretni_Snimi
            End If
            If (Me.onEndPutniTeretni_SnimiDelegate Is Nothing) Then
                Me.onEndPutniTeretni_SnimiDelegate = AddressOf Me.OnEndPutniTeretni_Snimi
            End If
            If (Me.onPutniTeretni_SnimiCompletedDelegate Is Nothing) Then
                Me.onPutniTeretni_SnimiCompletedDelegate = AddressOf Me.OnPutniTeretni_SnimiCompleted
            End If
            ' InvokeAsync returns at once. ClientBase runs the begin delegate with the array, runs
            ' the end delegate when the reply arrives, and then posts the completed delegate
            ' through the AsyncOperation it created from userState, so the event is raised on the
            ' caller's synchronization context when one exists.
            MyBase.InvokeAsync(Me.onBeginPutniTeretni_SnimiDelegate, New Object() {Firma, isNew, DS, sMessage}, Me.onEndPutniTeretni_SnimiDelegate, Me.onPutniTeretni_SnimiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks on the channel until the service replies. ClientBase creates the channel on first
        ''' access to Channel. Because sMessage is ByRef, the caller's value is sent, and the
        ''' variable is then overwritten with the message the service returns.
        ''' </summary>
        Public Function PutniTeretni_PopulateGrid(ByVal Firma As String, ByRef sMessage As String) As Global.System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.PutniTeretni_PopulateGrid
            Return Me.Channel.PutniTeretni_PopulateGrid(Firma, sMessage)
        End Function
        
        ''' <summary>
        ''' Only the inbound value of sMessage matters here. The outbound message is delivered by
        ''' EndPutniTeretni_PopulateGrid, not through this ByRef argument.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginPutniTeretni_PopulateGrid(ByVal Firma As String, ByRef sMessage As String, ByVal callback As AsyncCallback, ByVal asyncState As Object) As IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginPutniTeretni_PopulateGrid
            Return Me.Channel.BeginPutniTeretni_PopulateGrid(Firma, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by the matching Begin call. It blocks if the
        ''' reply has not arrived yet, rethrows any fault from the call, and fills sMessage with the
        ''' service's message.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndPutniTeretni_PopulateGrid(ByRef sMessage As String, ByVal result As IAsyncResult) As Global.System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndPutniTeretni_PopulateGrid
            Return Me.Channel.EndPutniTeretni_PopulateGrid(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads the array built in PutniTeretni_PopulateGridAsync by position: index 0 is Firma
        ''' and index 1 is sMessage. Anything Begin writes back into the local sMessage is dropped
        ''' when this returns, because the returned message is collected in the end handler instead.
        ''' </summary>
        Private Function OnBeginPutniTeretni_PopulateGrid(ByVal inValues() As Object, ByVal callback As AsyncCallback, ByVal asyncState As Object) As IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim sMessage As String = CType(inValues(1),String)
            Return Me.BeginPutniTeretni_PopulateGrid(Firma, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndPutniTeretni_PopulateGrid(ByVal result As IAsyncResult) As Object()
            ' GetDefaultValueForInitialization(Of String) gives the String default, Nothing, so
            ' the variable starts with a definite value. EndPutniTeretni_PopulateGrid then
            ' overwrites it.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Global.System.Data.DataSet = Me.EndPutniTeretni_PopulateGrid(sMessage, result)
            ' This array becomes e.Results in the completed handler, with the message at index 0
            ' and the DataSet at index 1. For example, a reply of message "OK" and DataSet ds
            ' yields Results = {"OK", ds}.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Runs after the end handler. If End threw, ClientBase puts that exception in e.Error
        ''' instead of letting it escape.
        ''' </summary>
        Private Sub OnPutniTeretni_PopulateGridCompleted(ByVal state As Object)
            ' Tests the event's backing field, so no event-args object is built when nobody has
            ' subscribed.
            If (Not (Me.PutniTeretni_PopulateGridCompletedEvent) Is Nothing) Then
                ' ClientBase passes its InvokeAsyncCompletedEventArgs as the state of the
                ' completion callback. The cast only unwraps it so its parts can be rewrapped in
                ' the operation-specific args.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent PutniTeretni_PopulateGridCompleted(Me, New PutniTeretni_PopulateGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses Nothing as userState. sMessage is ByVal on this path, so the returned message
        ''' reaches the caller only through the completed event's results.
        ''' </summary>
        Public Sub PutniTeretni_PopulateGridAsync(ByVal Firma As String, ByVal sMessage As String)
            Me.PutniTeretni_PopulateGridAsync(Firma, sMessage, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Delegates are cached on first use. The two-element array order (Firma, sMessage) must
        ''' match the indices read in OnBeginPutniTeretni_PopulateGrid.
        ''' </summary>
        Public Sub PutniTeretni_PopulateGridAsync(ByVal Firma As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPutniTeretni_PopulateGridDelegate Is Nothing) Then
                Me.onBeginPutniTeretni_PopulateGridDelegate = AddressOf Me.OnBeginPutniTeretni_PopulateGrid
            End If
            If (Me.onEndPutniTeretni_PopulateGridDelegate Is Nothing) Then
                Me.onEndPutniTeretni_PopulateGridDelegate = AddressOf Me.OnEndPutniTeretni_PopulateGrid
            End If
            If (Me.onPutniTeretni_PopulateGridCompletedDelegate Is Nothing) Then
                Me.onPutniTeretni_PopulateGridCompletedDelegate = AddressOf Me.OnPutniTeretni_PopulateGridCompleted
            End If
            ' Starts the call without waiting. The result arrives through the
            ' PutniTeretni_PopulateGridCompleted event via OnEndPutniTeretni_PopulateGrid and
            ' OnPutniTeretni_PopulateGridCompleted.
            MyBase.InvokeAsync(Me.onBeginPutniTeretni_PopulateGridDelegate, New Object() {Firma, sMessage}, Me.onEndPutniTeretni_PopulateGridDelegate, Me.onPutniTeretni_PopulateGridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same blocking pattern as the grid call, with an extra string ID sent along. The returned
        ''' DataSet comes back directly, and the service's message replaces sMessage.
        ''' </summary>
        Public Function PutniTeretni_Print(ByVal Firma As String, ByVal ID As String, ByRef sMessage As String) As Global.System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.PutniTeretni_Print
            Return Me.Channel.PutniTeretni_Print(Firma, ID, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the print request. The outbound message is read later by EndPutniTeretni_Print.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginPutniTeretni_Print(ByVal Firma As String, ByVal ID As String, ByRef sMessage As String, ByVal callback As AsyncCallback, ByVal asyncState As Object) As IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginPutniTeretni_Print
            Return Me.Channel.BeginPutniTeretni_Print(Firma, ID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply if it has not yet arrived, and writes the service's message into
        ''' sMessage.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndPutniTeretni_Print(ByRef sMessage As String, ByVal result As IAsyncResult) As Global.System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndPutniTeretni_Print
            Return Me.Channel.EndPutniTeretni_Print(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index 0 is Firma, 1 is ID and 2 is sMessage, matching the array built in
        ''' PutniTeretni_PrintAsync.
        ''' </summary>
        Private Function OnBeginPutniTeretni_Print(ByVal inValues() As Object, ByVal callback As AsyncCallback, ByVal asyncState As Object) As IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ID As String = CType(inValues(1),String)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginPutniTeretni_Print(Firma, ID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage starts as Nothing and is filled by End. The results array again puts the
        ''' message at index 0 and the DataSet at index 1.
        ''' </summary>
        Private Function OnEndPutniTeretni_Print(ByVal result As IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Global.System.Data.DataSet = Me.EndPutniTeretni_Print(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PutniTeretni_PrintCompleted only when there is a subscriber, carrying the results
        ''' array, any error, the cancel flag and the caller's userState.
        ''' </summary>
        Private Sub OnPutniTeretni_PrintCompleted(ByVal state As Object)
            If (Not (Me.PutniTeretni_PrintCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent PutniTeretni_PrintCompleted(Me, New PutniTeretni_PrintCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Sub PutniTeretni_PrintAsync(ByVal Firma As String, ByVal ID As String, ByVal sMessage As String)
            Me.PutniTeretni_PrintAsync(Firma, ID, sMessage, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Lazily caches the three delegates. The array order (Firma, ID, sMessage) is what
        ''' OnBeginPutniTeretni_Print reads by index.
        ''' </summary>
        Public Sub PutniTeretni_PrintAsync(ByVal Firma As String, ByVal ID As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPutniTeretni_PrintDelegate Is Nothing) Then
                Me.onBeginPutniTeretni_PrintDelegate = AddressOf Me.OnBeginPutniTeretni_Print
            End If
            If (Me.onEndPutniTeretni_PrintDelegate Is Nothing) Then
                Me.onEndPutniTeretni_PrintDelegate = AddressOf Me.OnEndPutniTeretni_Print
            End If
            If (Me.onPutniTeretni_PrintCompletedDelegate Is Nothing) Then
                Me.onPutniTeretni_PrintCompletedDelegate = AddressOf Me.OnPutniTeretni_PrintCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPutniTeretni_PrintDelegate, New Object() {Firma, ID, sMessage}, Me.onEndPutniTeretni_PrintDelegate, Me.onPutniTeretni_PrintCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends the integer ID and returns the service's string reply. This operation has no ByRef
        ''' message, so the string is the only output.
        ''' </summary>
        Public Function Virmani_Brisi(ByVal Firma As String, ByVal ID As Integer) As String Implements LineWin.CloudAlati.ICloudAlati.Virmani_Brisi
            Return Me.Channel.Virmani_Brisi(Firma, ID)
        End Function
        
        ''' <summary>
        ''' Starts the request. The string result is read by EndVirmani_Brisi.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginVirmani_Brisi(ByVal Firma As String, ByVal ID As Integer, ByVal callback As AsyncCallback, ByVal asyncState As Object) As IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginVirmani_Brisi
            Return Me.Channel.BeginVirmani_Brisi(Firma, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply if needed, and rethrows any fault from the call.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndVirmani_Brisi(ByVal result As IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndVirmani_Brisi
            Return Me.Channel.EndVirmani_Brisi(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is Firma and index 1 is ID, as packed in Virmani_BrisiAsync.
        ''' </summary>
        Private Function OnBeginVirmani_Brisi(ByVal inValues() As Object, ByVal callback As AsyncCallback, ByVal asyncState As Object) As IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            ' The Integer was boxed when placed in the object array. CType unboxes it here.
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginVirmani_Brisi(Firma, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Only one element, because this operation has no out value, so e.Results(0) in the
        ''' completed handler is the returned string.
        ''' </summary>
        Private Function OnEndVirmani_Brisi(ByVal result As IAsyncResult) As Object()
            Dim retVal As String = Me.EndVirmani_Brisi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Virmani_BrisiCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnVirmani_BrisiCompleted(ByVal state As Object)
            If (Not (Me.Virmani_BrisiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Virmani_BrisiCompleted(Me, New Virmani_BrisiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Sub Virmani_BrisiAsync(ByVal Firma As String, ByVal ID As Integer)
            Me.Virmani_BrisiAsync(Firma, ID, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' The array order (Firma, ID) must match the indices read in OnBeginVirmani_Brisi.
        ''' </summary>
        Public Sub Virmani_BrisiAsync(ByVal Firma As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginVirmani_BrisiDelegate Is Nothing) Then
                Me.onBeginVirmani_BrisiDelegate = AddressOf Me.OnBeginVirmani_Brisi
            End If
            If (Me.onEndVirmani_BrisiDelegate Is Nothing) Then
                Me.onEndVirmani_BrisiDelegate = AddressOf Me.OnEndVirmani_Brisi
            End If
            If (Me.onVirmani_BrisiCompletedDelegate Is Nothing) Then
                Me.onVirmani_BrisiCompletedDelegate = AddressOf Me.OnVirmani_BrisiCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginVirmani_BrisiDelegate, New Object() {Firma, ID}, Me.onEndVirmani_BrisiDelegate, Me.onVirmani_BrisiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks until the service replies. It returns an Integer, and the service's message
        ''' replaces sMessage.
        ''' </summary>
        Public Function Virmani_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As Global.System.Data.DataSet, ByRef sMessage As String) As Integer Implements LineWin.CloudAlati.ICloudAlati.Virmani_Snimi
            Return Me.Channel.Virmani_Snimi(Firma, isNew, DS, sMessage)
        End Function
        
        ''' <summary>
        ''' The DataSet is serialized when the request is sent. The message and the Integer are
        ''' delivered by EndVirmani_Snimi.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginVirmani_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As Global.System.Data.DataSet, ByRef sMessage As String, ByVal callback As AsyncCallback, ByVal asyncState As Object) As IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginVirmani_Snimi
            Return Me.Channel.BeginVirmani_Snimi(Firma, isNew, DS, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply if needed. It returns the Integer result and writes the service's
        ''' message into sMessage.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndVirmani_Snimi(ByRef sMessage As String, ByVal result As IAsyncResult) As Integer Implements LineWin.CloudAlati.ICloudAlati.EndVirmani_Snimi
            Return Me.Channel.EndVirmani_Snimi(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads the four positions packed in Virmani_SnimiAsync: 0 Firma, 1 isNew, 2 DS, 3
        ''' sMessage. The DataSet reference passes through the object array without conversion.
        ''' </summary>
        Private Function OnBeginVirmani_Snimi(ByVal inValues() As Object, ByVal callback As AsyncCallback, ByVal asyncState As Object) As IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim isNew As Boolean = CType(inValues(1),Boolean)
            Dim DS As Global.System.Data.DataSet = CType(inValues(2),Global.System.Data.DataSet)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginVirmani_Snimi(Firma, isNew, DS, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage starts as Nothing and is filled by End.
        ''' </summary>
        Private Function OnEndVirmani_Snimi(ByVal result As IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Integer = Me.EndVirmani_Snimi(sMessage, result)
            ' The boxed Integer goes at index 1, after the message at index 0. Readers of
            ' e.Results must use those positions.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Builds Virmani_SnimiCompletedEventArgs from the base args only when someone listens.
        ''' </summary>
        Private Sub OnVirmani_SnimiCompleted(ByVal state As Object)
            If (Not (Me.Virmani_SnimiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Virmani_SnimiCompleted(Me, New Virmani_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing. On this path the message is returned only through the
        ''' event.
        ''' </summary>
        Public Sub Virmani_SnimiAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As Global.System.Data.DataSet, ByVal sMessage As String)
            Me.Virmani_SnimiAsync(Firma, isNew, DS, sMessage, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Caches the delegates on first use. The four-value array order must stay aligned with
        ''' OnBeginVirmani_Snimi.
        ''' </summary>
        Public Sub Virmani_SnimiAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As Global.System.Data.DataSet, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginVirmani_SnimiDelegate Is Nothing) Then
                Me.onBeginVirmani_SnimiDelegate = AddressOf Me.OnBeginVirmani_Snimi
            End If
            If (Me.onEndVirmani_SnimiDelegate Is Nothing) Then
                Me.onEndVirmani_SnimiDelegate = AddressOf Me.OnEndVirmani_Snimi
            End If
            If (Me.onVirmani_SnimiCompletedDelegate Is Nothing) Then
                Me.onVirmani_SnimiCompletedDelegate = AddressOf Me.OnVirmani_SnimiCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginVirmani_SnimiDelegate, New Object() {Firma, isNew, DS, sMessage}, Me.onEndVirmani_SnimiDelegate, Me.onVirmani_SnimiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns the grid DataSet. The service's message replaces sMessage.
        ''' </summary>
        Public Function Virmani_PopulateGrid(ByVal Firma As String, ByRef sMessage As String) As Global.System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.Virmani_PopulateGrid
            Return Me.Channel.Virmani_PopulateGrid(Firma, sMessage)
        End Function
        
        ''' <summary>
        ''' Only the inbound sMessage is used here. The reply's message is read by
        ''' EndVirmani_PopulateGrid.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginVirmani_PopulateGrid(ByVal Firma As String, ByRef sMessage As String, ByVal callback As AsyncCallback, ByVal asyncState As Object) As IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginVirmani_PopulateGrid
            Return Me.Channel.BeginVirmani_PopulateGrid(Firma, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be paired with the IAsyncResult from BeginVirmani_PopulateGrid. It fills sMessage
        ''' and rethrows faults.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndVirmani_PopulateGrid(ByRef sMessage As String, ByVal result As IAsyncResult) As Global.System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndVirmani_PopulateGrid
            Return Me.Channel.EndVirmani_PopulateGrid(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index 0 is Firma and index 1 is sMessage. A value Begin writes to the local sMessage is
        ''' not kept.
        ''' </summary>
        Private Function OnBeginVirmani_PopulateGrid(ByVal inValues() As Object, ByVal callback As AsyncCallback, ByVal asyncState As Object) As IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim sMessage As String = CType(inValues(1),String)
            Return Me.BeginVirmani_PopulateGrid(Firma, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Starts sMessage at Nothing, lets End fill it, and returns {message, DataSet} as the
        ''' event's results.
        ''' </summary>
        Private Function OnEndVirmani_PopulateGrid(ByVal result As IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Global.System.Data.DataSet = Me.EndVirmani_PopulateGrid(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Virmani_PopulateGridCompleted only when it has subscribers.
        ''' </summary>
        Private Sub OnVirmani_PopulateGridCompleted(ByVal state As Object)
            If (Not (Me.Virmani_PopulateGridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Virmani_PopulateGridCompleted(Me, New Virmani_PopulateGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Sub Virmani_PopulateGridAsync(ByVal Firma As String, ByVal sMessage As String)
            Me.Virmani_PopulateGridAsync(Firma, sMessage, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' The array (Firma, sMessage) must match the indices in OnBeginVirmani_PopulateGrid.
        ''' </summary>
        Public Sub Virmani_PopulateGridAsync(ByVal Firma As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginVirmani_PopulateGridDelegate Is Nothing) Then
                Me.onBeginVirmani_PopulateGridDelegate = AddressOf Me.OnBeginVirmani_PopulateGrid
            End If
            If (Me.onEndVirmani_PopulateGridDelegate Is Nothing) Then
                Me.onEndVirmani_PopulateGridDelegate = AddressOf Me.OnEndVirmani_PopulateGrid
            End If
            If (Me.onVirmani_PopulateGridCompletedDelegate Is Nothing) Then
                Me.onVirmani_PopulateGridCompletedDelegate = AddressOf Me.OnVirmani_PopulateGridCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginVirmani_PopulateGridDelegate, New Object() {Firma, sMessage}, Me.onEndVirmani_PopulateGridDelegate, Me.onVirmani_PopulateGridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends Firma and the string xNiz and returns a DataSet. The service's message replaces
        ''' sMessage.
        ''' </summary>
        Public Function Virmani_Print(ByVal Firma As String, ByVal xNiz As String, ByRef sMessage As String) As Global.System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.Virmani_Print
            Return Me.Channel.Virmani_Print(Firma, xNiz, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the request. The DataSet and message come back through EndVirmani_Print.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginVirmani_Print(ByVal Firma As String, ByVal xNiz As String, ByRef sMessage As String, ByVal callback As AsyncCallback, ByVal asyncState As Object) As IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginVirmani_Print
            Return Me.Channel.BeginVirmani_Print(Firma, xNiz, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply if necessary, then returns the DataSet and writes sMessage.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndVirmani_Print(ByRef sMessage As String, ByVal result As IAsyncResult) As Global.System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndVirmani_Print
            Return Me.Channel.EndVirmani_Print(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index 0 is Firma, 1 is xNiz and 2 is sMessage, as packed by Virmani_PrintAsync.
        ''' </summary>
        Private Function OnBeginVirmani_Print(ByVal inValues() As Object, ByVal callback As AsyncCallback, ByVal asyncState As Object) As IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim xNiz As String = CType(inValues(1),String)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginVirmani_Print(Firma, xNiz, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Results order is {message, DataSet}, matching the other DataSet-returning operations in
        ''' this class.
        ''' </summary>
        Private Function OnEndVirmani_Print(ByVal result As IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Global.System.Data.DataSet = Me.EndVirmani_Print(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Virmani_PrintCompleted only when a handler exists.
        ''' </summary>
        Private Sub OnVirmani_PrintCompleted(ByVal state As Object)
            If (Not (Me.Virmani_PrintCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Virmani_PrintCompleted(Me, New Virmani_PrintCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Sub Virmani_PrintAsync(ByVal Firma As String, ByVal xNiz As String, ByVal sMessage As String)
            Me.Virmani_PrintAsync(Firma, xNiz, sMessage, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' The three-value array order must match OnBeginVirmani_Print.
        ''' </summary>
        Public Sub Virmani_PrintAsync(ByVal Firma As String, ByVal xNiz As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginVirmani_PrintDelegate Is Nothing) Then
                Me.onBeginVirmani_PrintDelegate = AddressOf Me.OnBeginVirmani_Print
            End If
            If (Me.onEndVirmani_PrintDelegate Is Nothing) Then
                Me.onEndVirmani_PrintDelegate = AddressOf Me.OnEndVirmani_Print
            End If
            If (Me.onVirmani_PrintCompletedDelegate Is Nothing) Then
                Me.onVirmani_PrintCompletedDelegate = AddressOf Me.OnVirmani_PrintCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginVirmani_PrintDelegate, New Object() {Firma, xNiz, sMessage}, Me.onEndVirmani_PrintDelegate, Me.onVirmani_PrintCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends eleven inputs plus the in/out message and blocks until the service answers. The
        ''' Boolean result comes back directly, and sMessage is overwritten with the service's
        ''' message.
        ''' </summary>
        Public Function Virmani_KreiranjeIzPlata(ByVal FirmaID As String, ByVal zaZagID As Integer, ByVal iZbirno As Short, ByVal sMjesto As String, ByVal Datum As Date, ByVal poreskiOdDatum As Date, ByVal poreskiDoDatum As Date, ByVal PozivNaBroj As String, ByVal bSaBrisanjemPrethodnih As Boolean, ByVal ZdrZbirno As Boolean, ByVal JibObrJed As Boolean, ByRef sMessage As String) As Boolean Implements LineWin.CloudAlati.ICloudAlati.Virmani_KreiranjeIzPlata
            Return Me.Channel.Virmani_KreiranjeIzPlata(FirmaID, zaZagID, iZbirno, sMjesto, Datum, poreskiOdDatum, poreskiDoDatum, PozivNaBroj, bSaBrisanjemPrethodnih, ZdrZbirno, JibObrJed, sMessage)
        End Function
        
        ''' <summary>
        ''' Takes the same twelve service arguments as the synchronous call plus callback and state.
        ''' The Boolean result and message are read by EndVirmani_KreiranjeIzPlata.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginVirmani_KreiranjeIzPlata(ByVal FirmaID As String, ByVal zaZagID As Integer, ByVal iZbirno As Short, ByVal sMjesto As String, ByVal Datum As Date, ByVal poreskiOdDatum As Date, ByVal poreskiDoDatum As Date, ByVal PozivNaBroj As String, ByVal bSaBrisanjemPrethodnih As Boolean, ByVal ZdrZbirno As Boolean, ByVal JibObrJed As Boolean, ByRef sMessage As String, ByVal callback As AsyncCallback, ByVal asyncState As Object) As IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginVirmani_KreiranjeIzPlata
            Return Me.Channel.BeginVirmani_KreiranjeIzPlata(FirmaID, zaZagID, iZbirno, sMjesto, Datum, poreskiOdDatum, poreskiDoDatum, PozivNaBroj, bSaBrisanjemPrethodnih, ZdrZbirno, JibObrJed, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply if needed, writes sMessage, and returns the Boolean result.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndVirmani_KreiranjeIzPlata(ByRef sMessage As String, ByVal result As IAsyncResult) As Boolean Implements LineWin.CloudAlati.ICloudAlati.EndVirmani_KreiranjeIzPlata
            Return Me.Channel.EndVirmani_KreiranjeIzPlata(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks twelve positions in the exact order Virmani_KreiranjeIzPlataAsync packs them:
        ''' FirmaID at 0 through sMessage at 11. With three Date values at indices 4 to 6 and three
        ''' Booleans at 8 to 10, a swap among same-typed entries would not fail at runtime but would
        ''' silently send values to the wrong parameters.
        ''' </summary>
        Private Function OnBeginVirmani_KreiranjeIzPlata(ByVal inValues() As Object, ByVal callback As AsyncCallback, ByVal asyncState As Object) As IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim zaZagID As Integer = CType(inValues(1),Integer)
            ' The value arrives as a boxed Short from the Async method, and CType converts it back
            ' to Short.
            Dim iZbirno As Short = CType(inValues(2),Short)
            Dim sMjesto As String = CType(inValues(3),String)
            Dim Datum As Date = CType(inValues(4),Date)
            Dim poreskiOdDatum As Date = CType(inValues(5),Date)
            Dim poreskiDoDatum As Date = CType(inValues(6),Date)
            Dim PozivNaBroj As String = CType(inValues(7),String)
            Dim bSaBrisanjemPrethodnih As Boolean = CType(inValues(8),Boolean)
            Dim ZdrZbirno As Boolean = CType(inValues(9),Boolean)
            Dim JibObrJed As Boolean = CType(inValues(10),Boolean)
            Dim sMessage As String = CType(inValues(11),String)
            Return Me.BeginVirmani_KreiranjeIzPlata(FirmaID, zaZagID, iZbirno, sMjesto, Datum, poreskiOdDatum, poreskiDoDatum, PozivNaBroj, bSaBrisanjemPrethodnih, ZdrZbirno, JibObrJed, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage starts as Nothing and End fills it. The array puts the message at index 0 and
        ''' the Boolean at index 1.
        ''' </summary>
        Private Function OnEndVirmani_KreiranjeIzPlata(ByVal result As IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Boolean = Me.EndVirmani_KreiranjeIzPlata(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Virmani_KreiranjeIzPlataCompleted with the results array only when someone is
        ''' subscribed.
        ''' </summary>
        Private Sub OnVirmani_KreiranjeIzPlataCompleted(ByVal state As Object)
            If (Not (Me.Virmani_KreiranjeIzPlataCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Virmani_KreiranjeIzPlataCompleted(Me, New Virmani_KreiranjeIzPlataCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards all twelve arguments with userState Nothing.
        ''' </summary>
        Public Sub Virmani_KreiranjeIzPlataAsync(ByVal FirmaID As String, ByVal zaZagID As Integer, ByVal iZbirno As Short, ByVal sMjesto As String, ByVal Datum As Date, ByVal poreskiOdDatum As Date, ByVal poreskiDoDatum As Date, ByVal PozivNaBroj As String, ByVal bSaBrisanjemPrethodnih As Boolean, ByVal ZdrZbirno As Boolean, ByVal JibObrJed As Boolean, ByVal sMessage As String)
            Me.Virmani_KreiranjeIzPlataAsync(FirmaID, zaZagID, iZbirno, sMjesto, Datum, poreskiOdDatum, poreskiDoDatum, PozivNaBroj, bSaBrisanjemPrethodnih, ZdrZbirno, JibObrJed, sMessage, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on first call.
        ''' </summary>
        Public Sub Virmani_KreiranjeIzPlataAsync(ByVal FirmaID As String, ByVal zaZagID As Integer, ByVal iZbirno As Short, ByVal sMjesto As String, ByVal Datum As Date, ByVal poreskiOdDatum As Date, ByVal poreskiDoDatum As Date, ByVal PozivNaBroj As String, ByVal bSaBrisanjemPrethodnih As Boolean, ByVal ZdrZbirno As Boolean, ByVal JibObrJed As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginVirmani_KreiranjeIzPlataDelegate Is Nothing) Then
                Me.onBeginVirmani_KreiranjeIzPlataDelegate = AddressOf Me.OnBeginVirmani_KreiranjeIzPlata
            End If
            If (Me.onEndVirmani_KreiranjeIzPlataDelegate Is Nothing) Then
                Me.onEndVirmani_KreiranjeIzPlataDelegate = AddressOf Me.OnEndVirmani_KreiranjeIzPlata
            End If
            If (Me.onVirmani_KreiranjeIzPlataCompletedDelegate Is Nothing) Then
                Me.onVirmani_KreiranjeIzPlataCompletedDelegate = AddressOf Me.OnVirmani_KreiranjeIzPlataCompleted
            End If
            ' The twelve-element array must stay in the same order as the indices read in
            ' OnBeginVirmani_KreiranjeIzPlata.
            MyBase.InvokeAsync(Me.onBeginVirmani_KreiranjeIzPlataDelegate, New Object() {FirmaID, zaZagID, iZbirno, sMjesto, Datum, poreskiOdDatum, poreskiDoDatum, PozivNaBroj, bSaBrisanjemPrethodnih, ZdrZbirno, JibObrJed, sMessage}, Me.onEndVirmani_KreiranjeIzPlataDelegate, Me.onVirmani_KreiranjeIzPlataCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends Firma and the Short Tip and blocks until the service returns its string reply.
        ''' There is no message parameter.
        ''' </summary>
        Public Function Virmani_BrisiCijeliTip(ByVal Firma As String, ByVal Tip As Short) As String Implements LineWin.CloudAlati.ICloudAlati.Virmani_BrisiCijeliTip
            Return Me.Channel.Virmani_BrisiCijeliTip(Firma, Tip)
        End Function
        
        ''' <summary>
        ''' Starts the request. The string result is read by EndVirmani_BrisiCijeliTip.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginVirmani_BrisiCijeliTip(ByVal Firma As String, ByVal Tip As Short, ByVal callback As AsyncCallback, ByVal asyncState As Object) As IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginVirmani_BrisiCijeliTip
            Return Me.Channel.BeginVirmani_BrisiCijeliTip(Firma, Tip, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from BeginVirmani_BrisiCijeliTip. It blocks until the
        ''' reply if needed and rethrows faults.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndVirmani_BrisiCijeliTip(ByVal result As IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndVirmani_BrisiCijeliTip
            Return Me.Channel.EndVirmani_BrisiCijeliTip(result)
        End Function
    End Class
End Namespace
