' Exposes calls to a remote WCF service as client methods, each in three calling styles: a
' blocking call, a Begin/End pair, and an event-based Async method. Every style forwards to
' MyBase.Channel, the proxy that ClientBase builds from the contract interface. The event-based
' style chains the three together. XAsync lazily caches delegates to private OnBeginX, OnEndX and
' OnXCompleted and hands them to ClientBase.InvokeAsync. InvokeAsync calls OnBeginX with the boxed
' inputs, then OnEndX when the call finishes, then OnXCompleted with the packed results, which
' raises the XCompleted event. The inputs array order in XAsync and the cast indexes in OnBeginX
' must stay in step, because values travel between them only by position.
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
        ''' The three delegate fields are created on the first call and reused by later calls on the
        ''' same client instance. The inputs are boxed in the order FirmaID, sMessage, which is the
        ''' order the matching OnBegin method unpacks them.
        ''' </summary>
        Public Overloads Sub Virmani_eBanking_SELRENEXAsync(ByVal FirmaID As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginVirmani_eBanking_SELRENEXDelegate Is Nothing) Then
                Me.onBeginVirmani_eBanking_SELRENEXDelegate = AddressOf Me.OnBeginVirmani_eBanking_SELRENEX
            End If
            If (Me.onEndVirmani_eBanking_SELRENEXDelegate Is Nothing) Then
                Me.onEndVirmani_eBanking_SELRENEXDelegate = AddressOf Me.OnEndVirmani_eBanking_SELRENEX
            End If
            If (Me.onVirmani_eBanking_SELRENEXCompletedDelegate Is Nothing) Then
                Me.onVirmani_eBanking_SELRENEXCompletedDelegate = AddressOf Me.OnVirmani_eBanking_SELRENEXCompleted
            End If
            ' InvokeAsync returns at once. The begin delegate starts the call, the end delegate
            ' collects its outputs when it finishes, and the completed delegate is then posted
            ' through the synchronization context captured here, so the event is raised there (for
            ' example on a UI thread). A fault thrown while ending the call is not rethrown to the
            ' caller; it arrives as e.Error in the completed event.
            MyBase.InvokeAsync(Me.onBeginVirmani_eBanking_SELRENEXDelegate, New Object() {FirmaID, sMessage}, Me.onEndVirmani_eBanking_SELRENEXDelegate, Me.onVirmani_eBanking_SELRENEXCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks until the service replies. Because sMessage is ByRef, whatever message the
        ''' service returns overwrites the caller's variable, alongside the returned byte array.
        ''' </summary>
        Public Function Virmani_eBanking_Sparkasse(ByVal FirmaID As String, ByRef sMessage As String) As Byte() Implements ICloudAlati.Virmani_eBanking_Sparkasse
            Return MyBase.Channel.Virmani_eBanking_Sparkasse(FirmaID, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking. The returned IAsyncResult must later be passed to
        ''' EndVirmani_eBanking_Sparkasse to get the byte array and the outgoing message. Hidden
        ''' from IntelliSense except in advanced view.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginVirmani_eBanking_Sparkasse(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudAlati.BeginVirmani_eBanking_Sparkasse
            Return MyBase.Channel.BeginVirmani_eBanking_Sparkasse(FirmaID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' If the call has not finished, this waits for it. It then assigns the service's message
        ''' to sMessage and returns the byte array. Service faults are thrown from here, not from
        ''' Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndVirmani_eBanking_Sparkasse(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements ICloudAlati.EndVirmani_eBanking_Sparkasse
            Return MyBase.Channel.EndVirmani_eBanking_Sparkasse(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Called by InvokeAsync with the array built in Virmani_eBanking_SparkasseAsync: index 0
        ''' is FirmaID and index 1 is sMessage. Each CType throws InvalidCastException if a slot
        ''' holds something other than a String or Nothing.
        ''' </summary>
        Private Function OnBeginVirmani_eBanking_Sparkasse(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim sMessage As String = CType(inValues(1),String)
            Return Me.BeginVirmani_eBanking_Sparkasse(FirmaID, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndVirmani_eBanking_Sparkasse(ByVal result As System.IAsyncResult) As Object()
            ' Only a starting value for the ByRef argument. EndVirmani_eBanking_Sparkasse replaces
            ' it with the service's message.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Byte() = Me.EndVirmani_eBanking_Sparkasse(sMessage, result)
            ' Output parameters come first and the return value last. Results(0) is the message
            ' and Results(1) is the byte array, and this array becomes e.Results in the completed
            ' handler.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnVirmani_eBanking_SparkasseCompleted(ByVal state As Object)
            ' Reads the hidden backing field that VB creates for the event, so no event-args
            ' object is built when no handler is attached.
            If (Not (Me.Virmani_eBanking_SparkasseCompletedEvent) Is Nothing) Then
                ' InvokeAsync always passes its InvokeAsyncCompletedEventArgs as the state object,
                ' so this cast matches what the base class supplies.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Virmani_eBanking_SparkasseCompleted(Me, New Virmani_eBanking_SparkasseCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same as the three-argument overload with no userState. Without a userState, a handler
        ''' cannot tell overlapping calls apart.
        ''' </summary>
        Public Overloads Sub Virmani_eBanking_SparkasseAsync(ByVal FirmaID As String, ByVal sMessage As String)
            Me.Virmani_eBanking_SparkasseAsync(FirmaID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is returned unchanged as e.UserState in the completed event. Passing a
        ''' distinct value per call lets one handler match results to the calls that started them.
        ''' </summary>
        Public Overloads Sub Virmani_eBanking_SparkasseAsync(ByVal FirmaID As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginVirmani_eBanking_SparkasseDelegate Is Nothing) Then
                Me.onBeginVirmani_eBanking_SparkasseDelegate = AddressOf Me.OnBeginVirmani_eBanking_Sparkasse
            End If
            If (Me.onEndVirmani_eBanking_SparkasseDelegate Is Nothing) Then
                Me.onEndVirmani_eBanking_SparkasseDelegate = AddressOf Me.OnEndVirmani_eBanking_Sparkasse
            End If
            If (Me.onVirmani_eBanking_SparkasseCompletedDelegate Is Nothing) Then
                Me.onVirmani_eBanking_SparkasseCompletedDelegate = AddressOf Me.OnVirmani_eBanking_SparkasseCompleted
            End If
            ' The inputs array must list FirmaID before sMessage to match the indexes read in
            ' OnBeginVirmani_eBanking_Sparkasse.
            MyBase.InvokeAsync(Me.onBeginVirmani_eBanking_SparkasseDelegate, New Object() {FirmaID, sMessage}, Me.onEndVirmani_eBanking_SparkasseDelegate, Me.onVirmani_eBanking_SparkasseCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call. It returns a byte array and overwrites the caller's sMessage with the
        ''' service's message.
        ''' </summary>
        Public Function Virmani_eBanking_ProCreditPlace(ByVal FirmaID As String, ByRef sMessage As String) As Byte() Implements ICloudAlati.Virmani_eBanking_ProCreditPlace
            Return MyBase.Channel.Virmani_eBanking_ProCreditPlace(FirmaID, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking. Pass the returned IAsyncResult to
        ''' EndVirmani_eBanking_ProCreditPlace exactly once to collect the outputs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginVirmani_eBanking_ProCreditPlace(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudAlati.BeginVirmani_eBanking_ProCreditPlace
            Return MyBase.Channel.BeginVirmani_eBanking_ProCreditPlace(FirmaID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for completion if needed, fills sMessage and returns the byte array. Any fault
        ''' from the service is thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndVirmani_eBanking_ProCreditPlace(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements ICloudAlati.EndVirmani_eBanking_ProCreditPlace
            Return MyBase.Channel.EndVirmani_eBanking_ProCreditPlace(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the two-element array from Virmani_eBanking_ProCreditPlaceAsync: FirmaID at 0,
        ''' sMessage at 1.
        ''' </summary>
        Private Function OnBeginVirmani_eBanking_ProCreditPlace(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim sMessage As String = CType(inValues(1),String)
            Return Me.BeginVirmani_eBanking_ProCreditPlace(FirmaID, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndVirmani_eBanking_ProCreditPlace(ByVal result As System.IAsyncResult) As Object()
            ' Placeholder that the End call overwrites through its ByRef parameter.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Byte() = Me.EndVirmani_eBanking_ProCreditPlace(sMessage, result)
            ' Packed as message first, byte array second. The completed event args receive this
            ' array unchanged.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnVirmani_eBanking_ProCreditPlaceCompleted(ByVal state As Object)
            ' Skips building event args when nothing is subscribed to
            ' Virmani_eBanking_ProCreditPlaceCompleted.
            If (Not (Me.Virmani_eBanking_ProCreditPlaceCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Virmani_eBanking_ProCreditPlaceCompleted(Me, New Virmani_eBanking_ProCreditPlaceCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub Virmani_eBanking_ProCreditPlaceAsync(ByVal FirmaID As String, ByVal sMessage As String)
            Me.Virmani_eBanking_ProCreditPlaceAsync(FirmaID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the begin, end and completed delegates only once per client. Later calls reuse
        ''' the same instances.
        ''' </summary>
        Public Overloads Sub Virmani_eBanking_ProCreditPlaceAsync(ByVal FirmaID As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginVirmani_eBanking_ProCreditPlaceDelegate Is Nothing) Then
                Me.onBeginVirmani_eBanking_ProCreditPlaceDelegate = AddressOf Me.OnBeginVirmani_eBanking_ProCreditPlace
            End If
            If (Me.onEndVirmani_eBanking_ProCreditPlaceDelegate Is Nothing) Then
                Me.onEndVirmani_eBanking_ProCreditPlaceDelegate = AddressOf Me.OnEndVirmani_eBanking_ProCreditPlace
            End If
            If (Me.onVirmani_eBanking_ProCreditPlaceCompletedDelegate Is Nothing) Then
                Me.onVirmani_eBanking_ProCreditPlaceCompletedDelegate = AddressOf Me.OnVirmani_eBanking_ProCreditPlaceCompleted
            End If
            ' Starts the event-based call. The event fires once per call, after the End step has
            ' run or failed.
            MyBase.InvokeAsync(Me.onBeginVirmani_eBanking_ProCreditPlaceDelegate, New Object() {FirmaID, sMessage}, Me.onEndVirmani_eBanking_ProCreditPlaceDelegate, Me.onVirmani_eBanking_ProCreditPlaceCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call. It returns a byte array and writes the service's message back into
        ''' sMessage.
        ''' </summary>
        Public Function Virmani_eBanking_ProCreditPUZ(ByVal FirmaID As String, ByRef sMessage As String) As Byte() Implements ICloudAlati.Virmani_eBanking_ProCreditPUZ
            Return MyBase.Channel.Virmani_eBanking_ProCreditPUZ(FirmaID, sMessage)
        End Function
        
        ''' <summary>
        ''' Non-blocking start. The outputs are only available through
        ''' EndVirmani_eBanking_ProCreditPUZ with this IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginVirmani_eBanking_ProCreditPUZ(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudAlati.BeginVirmani_eBanking_ProCreditPUZ
            Return MyBase.Channel.BeginVirmani_eBanking_ProCreditPUZ(FirmaID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call begun by BeginVirmani_eBanking_ProCreditPUZ and assigns the outgoing
        ''' message to sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndVirmani_eBanking_ProCreditPUZ(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements ICloudAlati.EndVirmani_eBanking_ProCreditPUZ
            Return MyBase.Channel.EndVirmani_eBanking_ProCreditPUZ(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID from slot 0 and sMessage from slot 1 of the array built in
        ''' Virmani_eBanking_ProCreditPUZAsync.
        ''' </summary>
        Private Function OnBeginVirmani_eBanking_ProCreditPUZ(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim sMessage As String = CType(inValues(1),String)
            Return Me.BeginVirmani_eBanking_ProCreditPUZ(FirmaID, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndVirmani_eBanking_ProCreditPUZ(ByVal result As System.IAsyncResult) As Object()
            ' Starting value only. The End call replaces it through the ByRef argument.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Byte() = Me.EndVirmani_eBanking_ProCreditPUZ(sMessage, result)
            ' Results layout: message at index 0, byte array at index 1.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnVirmani_eBanking_ProCreditPUZCompleted(ByVal state As Object)
            ' The event's backing field is Nothing when no handler is attached, and then nothing
            ' is raised.
            If (Not (Me.Virmani_eBanking_ProCreditPUZCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Virmani_eBanking_ProCreditPUZCompleted(Me, New Virmani_eBanking_ProCreditPUZCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload with no userState. It delegates to the full version below.
        ''' </summary>
        Public Overloads Sub Virmani_eBanking_ProCreditPUZAsync(ByVal FirmaID As String, ByVal sMessage As String)
            Me.Virmani_eBanking_ProCreditPUZAsync(FirmaID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each of the three delegate fields is assigned only while it is still Nothing.
        ''' </summary>
        Public Overloads Sub Virmani_eBanking_ProCreditPUZAsync(ByVal FirmaID As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginVirmani_eBanking_ProCreditPUZDelegate Is Nothing) Then
                Me.onBeginVirmani_eBanking_ProCreditPUZDelegate = AddressOf Me.OnBeginVirmani_eBanking_ProCreditPUZ
            End If
            If (Me.onEndVirmani_eBanking_ProCreditPUZDelegate Is Nothing) Then
                Me.onEndVirmani_eBanking_ProCreditPUZDelegate = AddressOf Me.OnEndVirmani_eBanking_ProCreditPUZ
            End If
            If (Me.onVirmani_eBanking_ProCreditPUZCompletedDelegate Is Nothing) Then
                Me.onVirmani_eBanking_ProCreditPUZCompletedDelegate = AddressOf Me.OnVirmani_eBanking_ProCreditPUZCompleted
            End If
            ' Box order FirmaID, sMessage must match OnBeginVirmani_eBanking_ProCreditPUZ.
            MyBase.InvokeAsync(Me.onBeginVirmani_eBanking_ProCreditPUZDelegate, New Object() {FirmaID, sMessage}, Me.onEndVirmani_eBanking_ProCreditPUZDelegate, Me.onVirmani_eBanking_ProCreditPUZCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns the service's DataSet for the given FirmaID and KojeStavke.
        ''' Both values are passed through unchanged.
        ''' </summary>
        Public Function FUCjenovnik_PopulateGrid(ByVal FirmaID As String, ByVal KojeStavke As Short) As System.Data.DataSet Implements ICloudAlati.FUCjenovnik_PopulateGrid
            Return MyBase.Channel.FUCjenovnik_PopulateGrid(FirmaID, KojeStavke)
        End Function
        
        ''' <summary>
        ''' Starts the DataSet request without blocking. Finish it with EndFUCjenovnik_PopulateGrid
        ''' using the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFUCjenovnik_PopulateGrid(ByVal FirmaID As String, ByVal KojeStavke As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudAlati.BeginFUCjenovnik_PopulateGrid
            Return MyBase.Channel.BeginFUCjenovnik_PopulateGrid(FirmaID, KojeStavke, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if necessary and returns the DataSet. A service fault is thrown from this call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFUCjenovnik_PopulateGrid(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements ICloudAlati.EndFUCjenovnik_PopulateGrid
            Return MyBase.Channel.EndFUCjenovnik_PopulateGrid(result)
        End Function
        
        ''' <summary>
        ''' Unpacks FirmaID from slot 0 and the boxed Short from slot 1, as placed there by
        ''' FUCjenovnik_PopulateGridAsync.
        ''' </summary>
        Private Function OnBeginFUCjenovnik_PopulateGrid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim KojeStavke As Short = CType(inValues(1),Short)
            Return Me.BeginFUCjenovnik_PopulateGrid(FirmaID, KojeStavke, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' There is no output parameter, so the Results array has one element: the DataSet at index
        ''' 0.
        ''' </summary>
        Private Function OnEndFUCjenovnik_PopulateGrid(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndFUCjenovnik_PopulateGrid(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnFUCjenovnik_PopulateGridCompleted(ByVal state As Object)
            ' Avoids building event args when no handler listens for
            ' FUCjenovnik_PopulateGridCompleted.
            If (Not (Me.FUCjenovnik_PopulateGridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                ' e.Error is set instead of a result when the End step threw. Handlers should
                ' check it before reading the result.
                RaiseEvent FUCjenovnik_PopulateGridCompleted(Me, New FUCjenovnik_PopulateGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub FUCjenovnik_PopulateGridAsync(ByVal FirmaID As String, ByVal KojeStavke As Short)
            Me.FUCjenovnik_PopulateGridAsync(FirmaID, KojeStavke, Nothing)
        End Sub
        
        ''' <summary>
        ''' Delegates are cached in fields so repeated calls allocate none after the first.
        ''' </summary>
        Public Overloads Sub FUCjenovnik_PopulateGridAsync(ByVal FirmaID As String, ByVal KojeStavke As Short, ByVal userState As Object)
            If (Me.onBeginFUCjenovnik_PopulateGridDelegate Is Nothing) Then
                Me.onBeginFUCjenovnik_PopulateGridDelegate = AddressOf Me.OnBeginFUCjenovnik_PopulateGrid
            End If
            If (Me.onEndFUCjenovnik_PopulateGridDelegate Is Nothing) Then
                Me.onEndFUCjenovnik_PopulateGridDelegate = AddressOf Me.OnEndFUCjenovnik_PopulateGrid
            End If
            If (Me.onFUCjenovnik_PopulateGridCompletedDelegate Is Nothing) Then
                Me.onFUCjenovnik_PopulateGridCompletedDelegate = AddressOf Me.OnFUCjenovnik_PopulateGridCompleted
            End If
            ' KojeStavke is boxed as a Short here, and OnBeginFUCjenovnik_PopulateGrid converts
            ' slot 1 back with CType to Short.
            MyBase.InvokeAsync(Me.onBeginFUCjenovnik_PopulateGridDelegate, New Object() {FirmaID, KojeStavke}, Me.onEndFUCjenovnik_PopulateGridDelegate, Me.onFUCjenovnik_PopulateGridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call. It returns the service's DataSet for FirmaID and xPeriod, with the period
        ''' string passed through as given.
        ''' </summary>
        Public Function FU_PovratNalogaGrid(ByVal FirmaID As String, ByVal xPeriod As String) As System.Data.DataSet Implements ICloudAlati.FU_PovratNalogaGrid
            Return MyBase.Channel.FU_PovratNalogaGrid(FirmaID, xPeriod)
        End Function
        
        ''' <summary>
        ''' Starts the request asynchronously. Collect the DataSet with EndFU_PovratNalogaGrid.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFU_PovratNalogaGrid(ByVal FirmaID As String, ByVal xPeriod As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudAlati.BeginFU_PovratNalogaGrid
            Return MyBase.Channel.BeginFU_PovratNalogaGrid(FirmaID, xPeriod, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet once the call completes, or throws the service's fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFU_PovratNalogaGrid(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements ICloudAlati.EndFU_PovratNalogaGrid
            Return MyBase.Channel.EndFU_PovratNalogaGrid(result)
        End Function
        
        ''' <summary>
        ''' Slot 0 is FirmaID and slot 1 is xPeriod, matching the array in FU_PovratNalogaGridAsync.
        ''' </summary>
        Private Function OnBeginFU_PovratNalogaGrid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xPeriod As String = CType(inValues(1),String)
            Return Me.BeginFU_PovratNalogaGrid(FirmaID, xPeriod, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A single-element result: the DataSet at index 0, since the operation has no output
        ''' parameters.
        ''' </summary>
        Private Function OnEndFU_PovratNalogaGrid(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndFU_PovratNalogaGrid(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs after OnEndFU_PovratNalogaGrid, or after it has failed, and turns the base class's
        ''' completion args into the typed event.
        ''' </summary>
        Private Sub OnFU_PovratNalogaGridCompleted(ByVal state As Object)
            If (Not (Me.FU_PovratNalogaGridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent FU_PovratNalogaGridCompleted(Me, New FU_PovratNalogaGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that passes no userState.
        ''' </summary>
        Public Overloads Sub FU_PovratNalogaGridAsync(ByVal FirmaID As String, ByVal xPeriod As String)
            Me.FU_PovratNalogaGridAsync(FirmaID, xPeriod, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates and keeps the three delegates for this operation.
        ''' </summary>
        Public Overloads Sub FU_PovratNalogaGridAsync(ByVal FirmaID As String, ByVal xPeriod As String, ByVal userState As Object)
            If (Me.onBeginFU_PovratNalogaGridDelegate Is Nothing) Then
                Me.onBeginFU_PovratNalogaGridDelegate = AddressOf Me.OnBeginFU_PovratNalogaGrid
            End If
            If (Me.onEndFU_PovratNalogaGridDelegate Is Nothing) Then
                Me.onEndFU_PovratNalogaGridDelegate = AddressOf Me.OnEndFU_PovratNalogaGrid
            End If
            If (Me.onFU_PovratNalogaGridCompletedDelegate Is Nothing) Then
                Me.onFU_PovratNalogaGridCompletedDelegate = AddressOf Me.OnFU_PovratNalogaGridCompleted
            End If
            ' Array order FirmaID, xPeriod mirrors the indexes read in OnBeginFU_PovratNalogaGrid.
            MyBase.InvokeAsync(Me.onBeginFU_PovratNalogaGridDelegate, New Object() {FirmaID, xPeriod}, Me.onEndFU_PovratNalogaGridDelegate, Me.onFU_PovratNalogaGridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call. It returns the service's Boolean and overwrites the caller's sMessage
        ''' with the message the service sends back.
        ''' </summary>
        Public Function FU_VratiNalog(ByVal FirmaID As String, ByVal sVN As String, ByVal sNalog As String, ByVal Datnalog As Date, ByRef sMessage As String) As Boolean Implements ICloudAlati.FU_VratiNalog
            Return MyBase.Channel.FU_VratiNalog(FirmaID, sVN, sNalog, Datnalog, sMessage)
        End Function
        
        ''' <summary>
        ''' Non-blocking start. sMessage is sent as an input here, but its returned value is only
        ''' delivered by EndFU_VratiNalog.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFU_VratiNalog(ByVal FirmaID As String, ByVal sVN As String, ByVal sNalog As String, ByVal Datnalog As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudAlati.BeginFU_VratiNalog
            Return MyBase.Channel.BeginFU_VratiNalog(FirmaID, sVN, sNalog, Datnalog, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for completion, writes the returned message into sMessage and returns the Boolean.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFU_VratiNalog(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements ICloudAlati.EndFU_VratiNalog
            Return MyBase.Channel.EndFU_VratiNalog(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the five inputs in the order FU_VratiNalogAsync boxed them: FirmaID, sVN,
        ''' sNalog, Datnalog and sMessage at indexes 0 to 4.
        ''' </summary>
        Private Function OnBeginFU_VratiNalog(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim sVN As String = CType(inValues(1),String)
            Dim sNalog As String = CType(inValues(2),String)
            ' Slot 3 holds a boxed Date. A value of another type in that slot makes this
            ' conversion fail before any request is sent.
            Dim Datnalog As Date = CType(inValues(3),Date)
            ' This local copy is what goes to Begin as the input message. Any change Begin makes
            ' to it does not reach the inputs array.
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginFU_VratiNalog(FirmaID, sVN, sNalog, Datnalog, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndFU_VratiNalog(ByVal result As System.IAsyncResult) As Object()
            ' Placeholder replaced by EndFU_VratiNalog through the ByRef parameter.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Boolean = Me.EndFU_VratiNalog(sMessage, result)
            ' The Boolean is boxed after the message. Results(0) is the message and Results(1) is
            ' the Boolean.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnFU_VratiNalogCompleted(ByVal state As Object)
            ' No event args are created when FU_VratiNalogCompleted has no subscribers.
            If (Not (Me.FU_VratiNalogCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent FU_VratiNalogCompleted(Me, New FU_VratiNalogCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState. Unlike the blocking call, sMessage is ByVal here, so the
        ''' caller's variable is never updated; the returned message only appears in the event's
        ''' results.
        ''' </summary>
        Public Overloads Sub FU_VratiNalogAsync(ByVal FirmaID As String, ByVal sVN As String, ByVal sNalog As String, ByVal Datnalog As Date, ByVal sMessage As String)
            Me.FU_VratiNalogAsync(FirmaID, sVN, sNalog, Datnalog, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the three delegates on the first call and keeps them for later calls.
        ''' </summary>
        Public Overloads Sub FU_VratiNalogAsync(ByVal FirmaID As String, ByVal sVN As String, ByVal sNalog As String, ByVal Datnalog As Date, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginFU_VratiNalogDelegate Is Nothing) Then
                Me.onBeginFU_VratiNalogDelegate = AddressOf Me.OnBeginFU_VratiNalog
            End If
            If (Me.onEndFU_VratiNalogDelegate Is Nothing) Then
                Me.onEndFU_VratiNalogDelegate = AddressOf Me.OnEndFU_VratiNalog
            End If
            If (Me.onFU_VratiNalogCompletedDelegate Is Nothing) Then
                Me.onFU_VratiNalogCompletedDelegate = AddressOf Me.OnFU_VratiNalogCompleted
            End If
            ' The five-element array must keep this order for OnBeginFU_VratiNalog's positional
            ' casts.
            MyBase.InvokeAsync(Me.onBeginFU_VratiNalogDelegate, New Object() {FirmaID, sVN, sNalog, Datnalog, sMessage}, Me.onEndFU_VratiNalogDelegate, Me.onFU_VratiNalogCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends all eight values to the service and returns its String result.
        ''' None of the parameters are ByRef, so nothing is written back to the caller's variables.
        ''' </summary>
        Public Function FU_Knjizi(ByVal Firma As String, ByVal xNizFaktura As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Opis As String, ByVal UserID As System.Guid, ByVal uGK As Boolean) As String Implements ICloudAlati.FU_Knjizi
            Return MyBase.Channel.FU_Knjizi(Firma, xNizFaktura, VN, Nalog, DatNalog, Opis, UserID, uGK)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking. EndFU_Knjizi with the returned IAsyncResult yields the
        ''' String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFU_Knjizi(ByVal Firma As String, ByVal xNizFaktura As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Opis As String, ByVal UserID As System.Guid, ByVal uGK As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudAlati.BeginFU_Knjizi
            Return MyBase.Channel.BeginFU_Knjizi(Firma, xNizFaktura, VN, Nalog, DatNalog, Opis, UserID, uGK, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if needed and returns the String, or throws the service fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFU_Knjizi(ByVal result As System.IAsyncResult) As String Implements ICloudAlati.EndFU_Knjizi
            Return MyBase.Channel.EndFU_Knjizi(result)
        End Function
        
        ''' <summary>
        ''' Reads the eight inputs by position as FU_KnjiziAsync packed them. Reordering either side
        ''' silently mismatches parameters of the same type, such as the String fields at indexes 1,
        ''' 2, 3 and 5.
        ''' </summary>
        Private Function OnBeginFU_Knjizi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim xNizFaktura As String = CType(inValues(1),String)
            Dim VN As String = CType(inValues(2),String)
            Dim Nalog As String = CType(inValues(3),String)
            Dim DatNalog As Date = CType(inValues(4),Date)
            Dim Opis As String = CType(inValues(5),String)
            ' Slot 6 must hold a boxed Guid. Slot 7, read next, must hold a boxed Boolean.
            Dim UserID As System.Guid = CType(inValues(6),System.Guid)
            Dim uGK As Boolean = CType(inValues(7),Boolean)
            Return Me.BeginFU_Knjizi(Firma, xNizFaktura, VN, Nalog, DatNalog, Opis, UserID, uGK, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The only output is the return value, so Results(0) is the String.
        ''' </summary>
        Private Function OnEndFU_Knjizi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndFU_Knjizi(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnFU_KnjiziCompleted(ByVal state As Object)
            ' Skips building event args when FU_KnjiziCompleted has no handler.
            If (Not (Me.FU_KnjiziCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent FU_KnjiziCompleted(Me, New FU_KnjiziCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub FU_KnjiziAsync(ByVal Firma As String, ByVal xNizFaktura As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Opis As String, ByVal UserID As System.Guid, ByVal uGK As Boolean)
            Me.FU_KnjiziAsync(Firma, xNizFaktura, VN, Nalog, DatNalog, Opis, UserID, uGK, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the begin, end and completed delegates for this operation the first time it is
        ''' called.
        ''' </summary>
        Public Overloads Sub FU_KnjiziAsync(ByVal Firma As String, ByVal xNizFaktura As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Opis As String, ByVal UserID As System.Guid, ByVal uGK As Boolean, ByVal userState As Object)
            If (Me.onBeginFU_KnjiziDelegate Is Nothing) Then
                Me.onBeginFU_KnjiziDelegate = AddressOf Me.OnBeginFU_Knjizi
            End If
            If (Me.onEndFU_KnjiziDelegate Is Nothing) Then
                Me.onEndFU_KnjiziDelegate = AddressOf Me.OnEndFU_Knjizi
            End If
            If (Me.onFU_KnjiziCompletedDelegate Is Nothing) Then
                Me.onFU_KnjiziCompletedDelegate = AddressOf Me.OnFU_KnjiziCompleted
            End If
            ' The array order Firma, xNizFaktura, VN, Nalog, DatNalog, Opis, UserID, uGK must
            ' match indexes 0 to 7 in OnBeginFU_Knjizi.
            MyBase.InvokeAsync(Me.onBeginFU_KnjiziDelegate, New Object() {Firma, xNizFaktura, VN, Nalog, DatNalog, Opis, UserID, uGK}, Me.onEndFU_KnjiziDelegate, Me.onFU_KnjiziCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns a DataSet and writes the service's message into sMessage. The
        ''' date, event, user name and Short year are passed through unchanged.
        ''' </summary>
        Public Function Log_Grid(ByVal Firma As String, ByVal Datum_01_01_1900alAll As Date, ByVal xLogEvent As String, ByVal xLogUserName As String, ByVal Godina As Short, ByRef sMessage As String) As System.Data.DataSet Implements ICloudAlati.Log_Grid
            Return MyBase.Channel.Log_Grid(Firma, Datum_01_01_1900alAll, xLogEvent, xLogUserName, Godina, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the request without blocking. sMessage is sent as input, and the returned message
        ''' arrives only through EndLog_Grid.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLog_Grid(ByVal Firma As String, ByVal Datum_01_01_1900alAll As Date, ByVal xLogEvent As String, ByVal xLogUserName As String, ByVal Godina As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudAlati.BeginLog_Grid
            Return MyBase.Channel.BeginLog_Grid(Firma, Datum_01_01_1900alAll, xLogEvent, xLogUserName, Godina, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the call to finish, assigns the returned message to sMessage and returns the
        ''' DataSet, or throws the service's fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLog_Grid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements ICloudAlati.EndLog_Grid
            Return MyBase.Channel.EndLog_Grid(sMessage, result)
        End Function
    End Class
End Namespace
