' Client-side calls to a remote service for report, grid-loading and save operations, with each
' operation offered in up to four forms: a direct interface member that forwards to the channel,
' an unwrapped synchronous overload, Begin/End overloads, and an event-based Async method. The
' event-based path runs in a fixed order: the Async method packs its arguments into an object
' array and hands three cached delegates to ClientBase.InvokeAsync. The begin delegate unpacks
' that array and starts the call, the end delegate turns the response into a result array, and the
' completed delegate raises the matching Completed event. Every wrapper builds its request and
' reads its response through the interface rather than the channel directly.
Option Strict On
Option Explicit On


Namespace CloudRMServisi3
    
    Partial Public Class CloudRMServisi3Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3)
        Implements LineWin.CloudRMServisi3.ICloudRMServisi3
        
        ''' <summary>
        ''' Explicit implementation of the interface's End member; it only forwards the IAsyncResult
        ''' to the channel, so the result must come from the matching Begin call on this same
        ''' client's channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_StareZalihe(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi3.ByteResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndReport_StareZalihe
            Return MyBase.Channel.EndReport_StareZalihe(result)
        End Function
        
        ''' <summary>
        ''' Unwrapping End overload: callers get the byte payload as the return value and the
        ''' response's message text and zip flag through ByRef arguments instead of handling the
        ''' response object themselves.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_StareZalihe(ByVal result As System.IAsyncResult, ByRef sMessage As String, ByRef isZip As Boolean) As Byte()
            ' Casting Me to the interface routes through the Implements member, so any change to
            ' that forwarding method also affects this overload.
            Dim retVal As LineWin.CloudRMServisi3.ByteResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).EndReport_StareZalihe(result)
            sMessage = retVal.sMessage
            isZip = retVal.isZip
            ' The data array is passed on as is; whether it still has to be decompressed is
            ' signalled only by isZip, so callers must check that flag before reading the bytes.
            Return retVal.data
        End Function
        
        ''' <summary>
        ''' Begin delegate used by InvokeAsync: it rebuilds typed arguments from the object array by
        ''' position, so indexes 0 to 9 must keep the same order as the array built in
        ''' Report_StareZaliheAsync.
        ''' </summary>
        Private Function OnBeginReport_StareZalihe(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim DS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            ' Under Option Strict every Object-to-value conversion needs an explicit CType; the
            ' boxed Date, Integer, Short and Byte values come back out here.
            Dim NaDan As Date = CType(inValues(2),Date)
            Dim BrojDana As Integer = CType(inValues(3),Integer)
            Dim GroupPolja As String = CType(inValues(4),String)
            Dim KontrolnoPolje As Short = CType(inValues(5),Short)
            Dim StatusKnjizeno As Byte = CType(inValues(6),Byte)
            Dim Jezik As String = CType(inValues(7),String)
            Dim Vrsta As Byte = CType(inValues(8),Byte)
            Dim VrstaJM As Short = CType(inValues(9),Short)
            ' Starts the call through the ten-argument Begin overload, passing on the callback and
            ' state that InvokeAsync supplied, so InvokeAsync can find its own operation when the
            ' call ends.
            Return Me.BeginReport_StareZalihe(FirmaID, DS, NaDan, BrojDana, GroupPolja, KontrolnoPolje, StatusKnjizeno, Jezik, Vrsta, VrstaJM, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate used by InvokeAsync: it finishes the call and packs the ByRef outputs and
        ''' the return value into the object array that ClientBase later exposes as the completed
        ''' event's Results.
        ''' </summary>
        Private Function OnEndReport_StareZalihe(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization returns the type's default (Nothing for String,
            ' False for Boolean); it only gives the ByRef locals a starting value before End
            ' overwrites them.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim isZip As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)()
            Dim retVal() As Byte = Me.EndReport_StareZalihe(result, sMessage, isZip)
            ' Result order is fixed as message, zip flag, data at indexes 0, 1 and 2; anything
            ' reading e.Results by index depends on this order.
            Return New Object() {sMessage, isZip, retVal}
        End Function
        
        ''' <summary>
        ''' Completed delegate: ClientBase posts it through the synchronization context captured
        ''' when InvokeAsync started, so handlers run on the thread context that started the call.
        ''' </summary>
        Private Sub OnReport_StareZaliheCompleted(ByVal state As Object)
            ' When no handler is attached, the check skips the cast and the allocation of event
            ' arguments entirely.
            If (Not (Me.Report_StareZaliheCompletedEvent) Is Nothing) Then
                ' The state object is the ClientBase completion argument carrying Results, Error,
                ' Cancelled and UserState; if the End delegate threw, Error holds the exception
                ' and handlers should check it before using Results.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_StareZaliheCompleted(Me, New LineWin.CloudRMServisi3.Report_StareZaliheCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState; with no state, concurrent calls
        ''' of this operation can't be told apart in the Completed handler.
        ''' </summary>
        Public Overloads Sub Report_StareZaliheAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal NaDan As Date, ByVal BrojDana As Integer, ByVal GroupPolja As String, ByVal KontrolnoPolje As Short, ByVal StatusKnjizeno As Byte, ByVal Jezik As String, ByVal Vrsta As Byte, ByVal VrstaJM As Short)
            Me.Report_StareZaliheAsync(FirmaID, DS, NaDan, BrojDana, GroupPolja, KontrolnoPolje, StatusKnjizeno, Jezik, Vrsta, VrstaJM, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point: it returns at once and reports the outcome only through
        ''' Report_StareZaliheCompleted, so a handler must be attached before calling.
        ''' </summary>
        Public Overloads Sub Report_StareZaliheAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal NaDan As Date, ByVal BrojDana As Integer, ByVal GroupPolja As String, ByVal KontrolnoPolje As Short, ByVal StatusKnjizeno As Byte, ByVal Jezik As String, ByVal Vrsta As Byte, ByVal VrstaJM As Short, ByVal userState As Object)
            ' The three delegates are created on first use and cached in fields, so later calls on
            ' this client reuse the same delegate instances instead of allocating new ones each
            ' time.
            If (Me.onBeginReport_StareZaliheDelegate Is Nothing) Then
                Me.onBeginReport_StareZaliheDelegate = AddressOf Me.OnBeginReport_StareZalihe
            End If
            If (Me.onEndReport_StareZaliheDelegate Is Nothing) Then
                Me.onEndReport_StareZaliheDelegate = AddressOf Me.OnEndReport_StareZalihe
            End If
            If (Me.onReport_StareZaliheCompletedDelegate Is Nothing) Then
                Me.onReport_StareZaliheCompletedDelegate = AddressOf Me.OnReport_StareZaliheCompleted
            End If
            ' The array built here is what OnBeginReport_StareZalihe unpacks; adding, removing or
            ' reordering an argument means changing both places together.
            Me.InvokeAsync(Me.onBeginReport_StareZaliheDelegate, New Object() {FirmaID, DS, NaDan, BrojDana, GroupPolja, KontrolnoPolje, StatusKnjizeno, Jezik, Vrsta, VrstaJM}, Me.onEndReport_StareZaliheDelegate, Me.onReport_StareZaliheCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Direct interface member that sends the whole request object over the channel and returns
        ''' the raw response with message, zip flag and data still together.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PomDok_PopulateGridZag(ByVal request As LineWin.CloudRMServisi3.PomDokRequest) As LineWin.CloudRMServisi3.ByteResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.PomDok_PopulateGridZag
            Return MyBase.Channel.PomDok_PopulateGridZag(request)
        End Function
        
        ''' <summary>
        ''' Unwrapped synchronous form: it blocks until the service answers, returns the response's
        ''' data, and passes back sMessage and isZip through ByRef arguments.
        ''' </summary>
        Public Function PomDok_PopulateGridZag(ByVal FirmaID As String, ByVal ID As Integer, ByVal prikaziRealizovane As Byte, ByRef sMessage As String, ByRef isZip As Boolean) As Byte()
            ' A new request object is built on each call, so nothing is carried over between
            ' calls; any request field not set here keeps its default value.
            Dim inValue As LineWin.CloudRMServisi3.PomDokRequest = New LineWin.CloudRMServisi3.PomDokRequest()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            inValue.prikaziRealizovane = prikaziRealizovane
            ' The call goes through the interface member, which forwards to the channel; a fault
            ' or communication error surfaces here as an exception before any ByRef output is set.
            Dim retVal As LineWin.CloudRMServisi3.ByteResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).PomDok_PopulateGridZag(inValue)
            sMessage = retVal.sMessage
            isZip = retVal.isZip
            Return retVal.data
        End Function
        
        ''' <summary>
        ''' Asynchronous start that takes an already built request; the IAsyncResult it returns must
        ''' be passed to EndPomDok_PopulateGridZag to get the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPomDok_PopulateGridZag(ByVal request As LineWin.CloudRMServisi3.PomDokRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginPomDok_PopulateGridZag
            Return MyBase.Channel.BeginPomDok_PopulateGridZag(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Begin overload that builds the request from loose arguments, filling the same three
        ''' fields as the synchronous wrapper, then starts the call through the interface member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPomDok_PopulateGridZag(ByVal FirmaID As String, ByVal ID As Integer, ByVal prikaziRealizovane As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi3.PomDokRequest = New LineWin.CloudRMServisi3.PomDokRequest()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            inValue.prikaziRealizovane = prikaziRealizovane
            Return CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).BeginPomDok_PopulateGridZag(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Raw End member; it returns the response object unchanged, leaving the unwrapping to the
        ''' overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPomDok_PopulateGridZag(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi3.ByteResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndPomDok_PopulateGridZag
            Return MyBase.Channel.EndPomDok_PopulateGridZag(result)
        End Function
        
        ''' <summary>
        ''' Completes a call started by either Begin overload and splits the response: data is
        ''' returned, message and zip flag go to the ByRef arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPomDok_PopulateGridZag(ByVal result As System.IAsyncResult, ByRef sMessage As String, ByRef isZip As Boolean) As Byte()
            Dim retVal As LineWin.CloudRMServisi3.ByteResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).EndPomDok_PopulateGridZag(result)
            sMessage = retVal.sMessage
            isZip = retVal.isZip
            Return retVal.data
        End Function
        
        ''' <summary>
        ''' Unpacks FirmaID, ID and prikaziRealizovane from positions 0, 1 and 2; for example,
        ''' PomDok_PopulateGridZagAsync("A", 7, 1) gives an array {"A", 7, 1}, read back here as
        ''' String "A", Integer 7 and Byte 1.
        ''' </summary>
        Private Function OnBeginPomDok_PopulateGridZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Dim prikaziRealizovane As Byte = CType(inValues(2),Byte)
            Return Me.BeginPomDok_PopulateGridZag(FirmaID, ID, prikaziRealizovane, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs message, zip flag and data in the same order as the other byte-returning
        ''' operations in this file, so result handling stays the same across them.
        ''' </summary>
        Private Function OnEndPomDok_PopulateGridZag(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim isZip As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)()
            Dim retVal() As Byte = Me.EndPomDok_PopulateGridZag(result, sMessage, isZip)
            Return New Object() {sMessage, isZip, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PomDok_PopulateGridZagCompleted only when a handler exists, wrapping the
        ''' ClientBase completion data in the operation's own event arguments.
        ''' </summary>
        Private Sub OnPomDok_PopulateGridZagCompleted(ByVal state As Object)
            If (Not (Me.PomDok_PopulateGridZagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent PomDok_PopulateGridZagCompleted(Me, New LineWin.CloudRMServisi3.PomDok_PopulateGridZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state; it forwards Nothing so the full overload below does all the
        ''' work.
        ''' </summary>
        Public Overloads Sub PomDok_PopulateGridZagAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal prikaziRealizovane As Byte)
            Me.PomDok_PopulateGridZagAsync(FirmaID, ID, prikaziRealizovane, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the grid header load; the three delegates are cached once and
        ''' reused, and the call's outcome arrives only through the Completed event.
        ''' </summary>
        Public Overloads Sub PomDok_PopulateGridZagAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal prikaziRealizovane As Byte, ByVal userState As Object)
            If (Me.onBeginPomDok_PopulateGridZagDelegate Is Nothing) Then
                Me.onBeginPomDok_PopulateGridZagDelegate = AddressOf Me.OnBeginPomDok_PopulateGridZag
            End If
            If (Me.onEndPomDok_PopulateGridZagDelegate Is Nothing) Then
                Me.onEndPomDok_PopulateGridZagDelegate = AddressOf Me.OnEndPomDok_PopulateGridZag
            End If
            If (Me.onPomDok_PopulateGridZagCompletedDelegate Is Nothing) Then
                Me.onPomDok_PopulateGridZagCompletedDelegate = AddressOf Me.OnPomDok_PopulateGridZagCompleted
            End If
            ' The array order {FirmaID, ID, prikaziRealizovane} must match the indexes read in
            ' OnBeginPomDok_PopulateGridZag.
            Me.InvokeAsync(Me.onBeginPomDok_PopulateGridZagDelegate, New Object() {FirmaID, ID, prikaziRealizovane}, Me.onEndPomDok_PopulateGridZagDelegate, Me.onPomDok_PopulateGridZagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same request and response types as the header grid operation, but a separate service
        ''' operation on the channel; the two must not be swapped, since the types alone don't tell
        ''' them apart.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PomDok_PopulateGridSta(ByVal request As LineWin.CloudRMServisi3.PomDokRequest) As LineWin.CloudRMServisi3.ByteResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.PomDok_PopulateGridSta
            Return MyBase.Channel.PomDok_PopulateGridSta(request)
        End Function
        
        ''' <summary>
        ''' Synchronous unwrapped call: builds a request from the three values, blocks for the
        ''' reply, returns the data and sets sMessage and isZip.
        ''' </summary>
        Public Function PomDok_PopulateGridSta(ByVal FirmaID As String, ByVal ID As Integer, ByVal prikaziRealizovane As Byte, ByRef sMessage As String, ByRef isZip As Boolean) As Byte()
            Dim inValue As LineWin.CloudRMServisi3.PomDokRequest = New LineWin.CloudRMServisi3.PomDokRequest()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            inValue.prikaziRealizovane = prikaziRealizovane
            Dim retVal As LineWin.CloudRMServisi3.ByteResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).PomDok_PopulateGridSta(inValue)
            sMessage = retVal.sMessage
            isZip = retVal.isZip
            Return retVal.data
        End Function
        
        ''' <summary>
        ''' Raw Begin member for the Sta grid; the returned IAsyncResult belongs to this operation
        ''' and must be finished with EndPomDok_PopulateGridSta, not the Zag End method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPomDok_PopulateGridSta(ByVal request As LineWin.CloudRMServisi3.PomDokRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginPomDok_PopulateGridSta
            Return MyBase.Channel.BeginPomDok_PopulateGridSta(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the request from loose values exactly as the synchronous overload does, then
        ''' starts the call through the interface member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPomDok_PopulateGridSta(ByVal FirmaID As String, ByVal ID As Integer, ByVal prikaziRealizovane As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi3.PomDokRequest = New LineWin.CloudRMServisi3.PomDokRequest()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            inValue.prikaziRealizovane = prikaziRealizovane
            Return CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).BeginPomDok_PopulateGridSta(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Raw End member that returns the response object unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPomDok_PopulateGridSta(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi3.ByteResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndPomDok_PopulateGridSta
            Return MyBase.Channel.EndPomDok_PopulateGridSta(result)
        End Function
        
        ''' <summary>
        ''' Splits the finished response into return value and ByRef outputs, the same pattern as
        ''' the other byte-returning End overloads.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPomDok_PopulateGridSta(ByVal result As System.IAsyncResult, ByRef sMessage As String, ByRef isZip As Boolean) As Byte()
            Dim retVal As LineWin.CloudRMServisi3.ByteResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).EndPomDok_PopulateGridSta(result)
            sMessage = retVal.sMessage
            isZip = retVal.isZip
            Return retVal.data
        End Function
        
        ''' <summary>
        ''' Reads positions 0 to 2 of the array built by PomDok_PopulateGridStaAsync; the order of
        ''' arguments there and here must stay identical.
        ''' </summary>
        Private Function OnBeginPomDok_PopulateGridSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Dim prikaziRealizovane As Byte = CType(inValues(2),Byte)
            Return Me.BeginPomDok_PopulateGridSta(FirmaID, ID, prikaziRealizovane, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Result array is message, zip flag, data, the same layout as the other byte-returning
        ''' operations.
        ''' </summary>
        Private Function OnEndPomDok_PopulateGridSta(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim isZip As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)()
            Dim retVal() As Byte = Me.EndPomDok_PopulateGridSta(result, sMessage, isZip)
            Return New Object() {sMessage, isZip, retVal}
        End Function
        
        ''' <summary>
        ''' Forwards the completion to PomDok_PopulateGridStaCompleted handlers, if any, on the
        ''' context ClientBase posts to.
        ''' </summary>
        Private Sub OnPomDok_PopulateGridStaCompleted(ByVal state As Object)
            If (Not (Me.PomDok_PopulateGridStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent PomDok_PopulateGridStaCompleted(Me, New LineWin.CloudRMServisi3.PomDok_PopulateGridStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state; it forwards Nothing to the full overload.
        ''' </summary>
        Public Overloads Sub PomDok_PopulateGridStaAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal prikaziRealizovane As Byte)
            Me.PomDok_PopulateGridStaAsync(FirmaID, ID, prikaziRealizovane, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the Sta grid load, built the same way as the header grid version
        ''' with its own cached delegate fields.
        ''' </summary>
        Public Overloads Sub PomDok_PopulateGridStaAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal prikaziRealizovane As Byte, ByVal userState As Object)
            If (Me.onBeginPomDok_PopulateGridStaDelegate Is Nothing) Then
                Me.onBeginPomDok_PopulateGridStaDelegate = AddressOf Me.OnBeginPomDok_PopulateGridSta
            End If
            If (Me.onEndPomDok_PopulateGridStaDelegate Is Nothing) Then
                Me.onEndPomDok_PopulateGridStaDelegate = AddressOf Me.OnEndPomDok_PopulateGridSta
            End If
            If (Me.onPomDok_PopulateGridStaCompletedDelegate Is Nothing) Then
                Me.onPomDok_PopulateGridStaCompletedDelegate = AddressOf Me.OnPomDok_PopulateGridStaCompleted
            End If
            ' Starts the asynchronous call; the object array, End delegate and Completed delegate
            ' here must all belong to this one operation.
            Me.InvokeAsync(Me.onBeginPomDok_PopulateGridStaDelegate, New Object() {FirmaID, ID, prikaziRealizovane}, Me.onEndPomDok_PopulateGridStaDelegate, Me.onPomDok_PopulateGridStaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Direct interface member for saving a header: it sends the request with the table and
        ''' returns a response carrying a message and two IDs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PomDok_SnimiZaglavlje(ByVal request As LineWin.CloudRMServisi3.SnimiZagStaRequest) As LineWin.CloudRMServisi3.SnimiResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.PomDok_SnimiZaglavlje
            Return MyBase.Channel.PomDok_SnimiZaglavlje(request)
        End Function
        
        ''' <summary>
        ''' Unwrapped save: unlike the byte operations, the message is the return value and the IDs
        ''' come back through ByRef; for example, a response with oldID 3 and NewID 10 sets the
        ''' caller's variables to 3 and 10 and returns its message text.
        ''' </summary>
        Public Function PomDok_SnimiZaglavlje(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal xDT As System.Data.DataTable, ByRef oldID As Integer, ByRef NewID As Integer) As String
            Dim inValue As LineWin.CloudRMServisi3.SnimiZagStaRequest = New LineWin.CloudRMServisi3.SnimiZagStaRequest()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            ' The DataTable is put on the request as is and is serialized only when the call is
            ' sent, so changes made to it before then are sent with it.
            inValue.xDT = xDT
            ' The call goes through the interface member; if it throws, oldID and NewID keep the
            ' values the caller passed in.
            Dim retVal As LineWin.CloudRMServisi3.SnimiResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).PomDok_SnimiZaglavlje(inValue)
            oldID = retVal.oldID
            NewID = retVal.NewID
            Return retVal.sMessage
        End Function
        
        ''' <summary>
        ''' Raw Begin member for the header save; finish with EndPomDok_SnimiZaglavlje using the
        ''' returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPomDok_SnimiZaglavlje(ByVal request As LineWin.CloudRMServisi3.SnimiZagStaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginPomDok_SnimiZaglavlje
            Return MyBase.Channel.BeginPomDok_SnimiZaglavlje(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the save request from FirmaID, isNew and the table, matching the synchronous
        ''' overload, then starts the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPomDok_SnimiZaglavlje(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal xDT As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi3.SnimiZagStaRequest = New LineWin.CloudRMServisi3.SnimiZagStaRequest()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.xDT = xDT
            Return CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).BeginPomDok_SnimiZaglavlje(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Raw End member returning the response object unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPomDok_SnimiZaglavlje(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi3.SnimiResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndPomDok_SnimiZaglavlje
            Return MyBase.Channel.EndPomDok_SnimiZaglavlje(result)
        End Function
        
        ''' <summary>
        ''' Returns the message and writes oldID and NewID from the finished response, the same
        ''' split as the synchronous save overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPomDok_SnimiZaglavlje(ByVal result As System.IAsyncResult, ByRef oldID As Integer, ByRef NewID As Integer) As String
            Dim retVal As LineWin.CloudRMServisi3.SnimiResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).EndPomDok_SnimiZaglavlje(result)
            oldID = retVal.oldID
            NewID = retVal.NewID
            Return retVal.sMessage
        End Function
        
        ''' <summary>
        ''' Unpacks FirmaID, isNew and the DataTable from positions 0, 1 and 2 of the array built by
        ''' PomDok_SnimiZaglavljeAsync.
        ''' </summary>
        Private Function OnBeginPomDok_SnimiZaglavlje(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim isNew As Boolean = CType(inValues(1),Boolean)
            Dim xDT As System.Data.DataTable = CType(inValues(2),System.Data.DataTable)
            Return Me.BeginPomDok_SnimiZaglavlje(FirmaID, isNew, xDT, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The integer defaults are 0; End replaces them with the response values before they are
        ''' packed.
        ''' </summary>
        Private Function OnEndPomDok_SnimiZaglavlje(ByVal result As System.IAsyncResult) As Object()
            Dim oldID As Integer = Me.GetDefaultValueForInitialization(Of Integer)()
            Dim NewID As Integer = Me.GetDefaultValueForInitialization(Of Integer)()
            Dim retVal As String = Me.EndPomDok_SnimiZaglavlje(result, oldID, NewID)
            ' Result order here is oldID, NewID, message, which differs from the byte operations;
            ' code reading e.Results for this event must use these indexes.
            Return New Object() {oldID, NewID, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PomDok_SnimiZaglavljeCompleted with the packed results, error and cancel state,
        ''' only when a handler is attached.
        ''' </summary>
        Private Sub OnPomDok_SnimiZaglavljeCompleted(ByVal state As Object)
            If (Not (Me.PomDok_SnimiZaglavljeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent PomDok_SnimiZaglavljeCompleted(Me, New LineWin.CloudRMServisi3.PomDok_SnimiZaglavljeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state; it forwards Nothing.
        ''' </summary>
        Public Overloads Sub PomDok_SnimiZaglavljeAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal xDT As System.Data.DataTable)
            Me.PomDok_SnimiZaglavljeAsync(FirmaID, isNew, xDT, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based header save; it caches its three delegates on first use and reports through
        ''' PomDok_SnimiZaglavljeCompleted.
        ''' </summary>
        Public Overloads Sub PomDok_SnimiZaglavljeAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal xDT As System.Data.DataTable, ByVal userState As Object)
            If (Me.onBeginPomDok_SnimiZaglavljeDelegate Is Nothing) Then
                Me.onBeginPomDok_SnimiZaglavljeDelegate = AddressOf Me.OnBeginPomDok_SnimiZaglavlje
            End If
            If (Me.onEndPomDok_SnimiZaglavljeDelegate Is Nothing) Then
                Me.onEndPomDok_SnimiZaglavljeDelegate = AddressOf Me.OnEndPomDok_SnimiZaglavlje
            End If
            If (Me.onPomDok_SnimiZaglavljeCompletedDelegate Is Nothing) Then
                Me.onPomDok_SnimiZaglavljeCompletedDelegate = AddressOf Me.OnPomDok_SnimiZaglavljeCompleted
            End If
            ' The array {FirmaID, isNew, xDT} must keep the order OnBeginPomDok_SnimiZaglavlje
            ' reads.
            Me.InvokeAsync(Me.onBeginPomDok_SnimiZaglavljeDelegate, New Object() {FirmaID, isNew, xDT}, Me.onEndPomDok_SnimiZaglavljeDelegate, Me.onPomDok_SnimiZaglavljeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike the other operations, this one passes its three strings straight to the channel
        ''' without a request object and returns a plain Integer, so there is no unwrapping
        ''' overload.
        ''' </summary>
        Public Function PomDok_SnimiZaglavljeEMI(ByVal FirmaID As String, ByVal Naslov As String, ByVal Partner As String) As Integer Implements LineWin.CloudRMServisi3.ICloudRMServisi3.PomDok_SnimiZaglavljeEMI
            Return MyBase.Channel.PomDok_SnimiZaglavljeEMI(FirmaID, Naslov, Partner)
        End Function
        
        ''' <summary>
        ''' Begin member taking the loose strings directly; the same method serves both direct
        ''' callers and the event-based path.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPomDok_SnimiZaglavljeEMI(ByVal FirmaID As String, ByVal Naslov As String, ByVal Partner As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginPomDok_SnimiZaglavljeEMI
            Return MyBase.Channel.BeginPomDok_SnimiZaglavljeEMI(FirmaID, Naslov, Partner, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Integer result of a call started by BeginPomDok_SnimiZaglavljeEMI.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPomDok_SnimiZaglavljeEMI(ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndPomDok_SnimiZaglavljeEMI
            Return MyBase.Channel.EndPomDok_SnimiZaglavljeEMI(result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID, Naslov and Partner back from positions 0 to 2 of the array built in
        ''' PomDok_SnimiZaglavljeEMIAsync.
        ''' </summary>
        Private Function OnBeginPomDok_SnimiZaglavljeEMI(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Naslov As String = CType(inValues(1),String)
            Dim Partner As String = CType(inValues(2),String)
            Return Me.BeginPomDok_SnimiZaglavljeEMI(FirmaID, Naslov, Partner, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' With no ByRef outputs, the result array holds a single element, the Integer at index 0.
        ''' </summary>
        Private Function OnEndPomDok_SnimiZaglavljeEMI(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Integer = Me.EndPomDok_SnimiZaglavljeEMI(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises PomDok_SnimiZaglavljeEMICompleted when a handler exists, passing on results,
        ''' error, cancel flag and user state.
        ''' </summary>
        Private Sub OnPomDok_SnimiZaglavljeEMICompleted(ByVal state As Object)
            If (Not (Me.PomDok_SnimiZaglavljeEMICompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent PomDok_SnimiZaglavljeEMICompleted(Me, New LineWin.CloudRMServisi3.PomDok_SnimiZaglavljeEMICompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state; it forwards Nothing.
        ''' </summary>
        Public Overloads Sub PomDok_SnimiZaglavljeEMIAsync(ByVal FirmaID As String, ByVal Naslov As String, ByVal Partner As String)
            Me.PomDok_SnimiZaglavljeEMIAsync(FirmaID, Naslov, Partner, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the EMI header save, using its own cached delegate fields so its
        ''' completions never reach another operation's event.
        ''' </summary>
        Public Overloads Sub PomDok_SnimiZaglavljeEMIAsync(ByVal FirmaID As String, ByVal Naslov As String, ByVal Partner As String, ByVal userState As Object)
            If (Me.onBeginPomDok_SnimiZaglavljeEMIDelegate Is Nothing) Then
                Me.onBeginPomDok_SnimiZaglavljeEMIDelegate = AddressOf Me.OnBeginPomDok_SnimiZaglavljeEMI
            End If
            If (Me.onEndPomDok_SnimiZaglavljeEMIDelegate Is Nothing) Then
                Me.onEndPomDok_SnimiZaglavljeEMIDelegate = AddressOf Me.OnEndPomDok_SnimiZaglavljeEMI
            End If
            If (Me.onPomDok_SnimiZaglavljeEMICompletedDelegate Is Nothing) Then
                Me.onPomDok_SnimiZaglavljeEMICompletedDelegate = AddressOf Me.OnPomDok_SnimiZaglavljeEMICompleted
            End If
            Me.InvokeAsync(Me.onBeginPomDok_SnimiZaglavljeEMIDelegate, New Object() {FirmaID, Naslov, Partner}, Me.onEndPomDok_SnimiZaglavljeEMIDelegate, Me.onPomDok_SnimiZaglavljeEMICompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Item save using the same request and response types as the header save but a separate
        ''' channel operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PomDok_SnimiStavku(ByVal request As LineWin.CloudRMServisi3.SnimiZagStaRequest) As LineWin.CloudRMServisi3.SnimiResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.PomDok_SnimiStavku
            Return MyBase.Channel.PomDok_SnimiStavku(request)
        End Function
        
        ''' <summary>
        ''' Unwrapped item save: returns the message and writes oldID and NewID through ByRef, the
        ''' same contract as PomDok_SnimiZaglavlje.
        ''' </summary>
        Public Function PomDok_SnimiStavku(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal xDT As System.Data.DataTable, ByRef oldID As Integer, ByRef NewID As Integer) As String
            Dim inValue As LineWin.CloudRMServisi3.SnimiZagStaRequest = New LineWin.CloudRMServisi3.SnimiZagStaRequest()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.xDT = xDT
            ' If the service call throws, the ByRef IDs are left as the caller passed them,
            ' because they are assigned only after a response arrives.
            Dim retVal As LineWin.CloudRMServisi3.SnimiResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).PomDok_SnimiStavku(inValue)
            oldID = retVal.oldID
            NewID = retVal.NewID
            Return retVal.sMessage
        End Function
        
        ''' <summary>
        ''' Raw Begin member for the item save; finish it with EndPomDok_SnimiStavku.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPomDok_SnimiStavku(ByVal request As LineWin.CloudRMServisi3.SnimiZagStaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginPomDok_SnimiStavku
            Return MyBase.Channel.BeginPomDok_SnimiStavku(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the save request from loose values and starts the item save through the interface
        ''' member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPomDok_SnimiStavku(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal xDT As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi3.SnimiZagStaRequest = New LineWin.CloudRMServisi3.SnimiZagStaRequest()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.xDT = xDT
            Return CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).BeginPomDok_SnimiStavku(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Raw End member returning the response object unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPomDok_SnimiStavku(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi3.SnimiResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndPomDok_SnimiStavku
            Return MyBase.Channel.EndPomDok_SnimiStavku(result)
        End Function
        
        ''' <summary>
        ''' Splits the finished item-save response into returned message and ByRef IDs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPomDok_SnimiStavku(ByVal result As System.IAsyncResult, ByRef oldID As Integer, ByRef NewID As Integer) As String
            Dim retVal As LineWin.CloudRMServisi3.SnimiResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).EndPomDok_SnimiStavku(result)
            oldID = retVal.oldID
            NewID = retVal.NewID
            Return retVal.sMessage
        End Function
        
        ''' <summary>
        ''' Unpacks the three values at positions 0 to 2, in the order PomDok_SnimiStavkuAsync
        ''' stores them.
        ''' </summary>
        Private Function OnBeginPomDok_SnimiStavku(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim isNew As Boolean = CType(inValues(1),Boolean)
            Dim xDT As System.Data.DataTable = CType(inValues(2),System.Data.DataTable)
            Return Me.BeginPomDok_SnimiStavku(FirmaID, isNew, xDT, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs oldID, NewID and the message in that order, the same layout as the header save's
        ''' results.
        ''' </summary>
        Private Function OnEndPomDok_SnimiStavku(ByVal result As System.IAsyncResult) As Object()
            Dim oldID As Integer = Me.GetDefaultValueForInitialization(Of Integer)()
            Dim NewID As Integer = Me.GetDefaultValueForInitialization(Of Integer)()
            Dim retVal As String = Me.EndPomDok_SnimiStavku(result, oldID, NewID)
            Return New Object() {oldID, NewID, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PomDok_SnimiStavkuCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnPomDok_SnimiStavkuCompleted(ByVal state As Object)
            If (Not (Me.PomDok_SnimiStavkuCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent PomDok_SnimiStavkuCompleted(Me, New LineWin.CloudRMServisi3.PomDok_SnimiStavkuCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state; it forwards Nothing.
        ''' </summary>
        Public Overloads Sub PomDok_SnimiStavkuAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal xDT As System.Data.DataTable)
            Me.PomDok_SnimiStavkuAsync(FirmaID, isNew, xDT, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based item save; it creates its three delegates once per client and then starts
        ''' the call through InvokeAsync.
        ''' </summary>
        Public Overloads Sub PomDok_SnimiStavkuAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal xDT As System.Data.DataTable, ByVal userState As Object)
            If (Me.onBeginPomDok_SnimiStavkuDelegate Is Nothing) Then
                Me.onBeginPomDok_SnimiStavkuDelegate = AddressOf Me.OnBeginPomDok_SnimiStavku
            End If
            If (Me.onEndPomDok_SnimiStavkuDelegate Is Nothing) Then
                Me.onEndPomDok_SnimiStavkuDelegate = AddressOf Me.OnEndPomDok_SnimiStavku
            End If
            If (Me.onPomDok_SnimiStavkuCompletedDelegate Is Nothing) Then
                Me.onPomDok_SnimiStavkuCompletedDelegate = AddressOf Me.OnPomDok_SnimiStavkuCompleted
            End If
            ' The object array, End delegate and Completed delegate passed here must all belong to
            ' the item save so the results reach the right event.
            Me.InvokeAsync(Me.onBeginPomDok_SnimiStavkuDelegate, New Object() {FirmaID, isNew, xDT}, Me.onEndPomDok_SnimiStavkuDelegate, Me.onPomDok_SnimiStavkuCompletedDelegate, userState)
        End Sub
        
    End Class
End Namespace
