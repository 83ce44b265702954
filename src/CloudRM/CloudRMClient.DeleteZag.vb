' Exposes several ICloudRM service operations on the CloudRMClient proxy, each in up to three
' calling styles that all end at MyBase.Channel. Synchronous methods and Begin/End pairs forward
' straight to the channel. The PopulateGrid operations also get unwrapped overloads: these build a
' RobnoPopulateRequest or RobnoStavkeRequest from loose arguments, then split the RobnoResponse
' into a returned DataTable and an sMessage out value. Each XxxAsync method drives
' ClientBase.InvokeAsync with three cached delegates: OnBeginXxx unpacks a positional object array
' into a Begin call, OnEndXxx repacks the End results into an object array, and OnXxxCompleted
' raises the XxxCompleted event. The array order built in XxxAsync must match the indexes read in
' OnBeginXxx, and the OnEndXxx array order is what the completed handlers receive as Results.
Option Strict On
Option Explicit On


Namespace CloudRM
    
    Partial Public Class CloudRMClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM)
        Implements LineWin.CloudRM.ICloudRM
        
        ''' <summary>
        ''' Begin delegate for InvokeAsync. inValues is the array built in DeleteZagAsync, so index
        ''' 0 is FirmaID, 1 is xNiz, 2 is bImaDDC and 3 is VD. Reordering either side would pass
        ''' values to the wrong parameters or make a CType conversion fail. callback and asyncState
        ''' come from ClientBase and are handed on unchanged so it can later run the End and
        ''' completion steps.
        ''' </summary>
        Private Function OnBeginDeleteZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xNiz As String = CType(inValues(1),String)
            Dim bImaDDC As Boolean = CType(inValues(2),Boolean)
            ' VD was boxed as a Short in DeleteZagAsync, so CType reads it back as the same Short
            ' value.
            Dim VD As Short = CType(inValues(3),Short)
            Return Me.BeginDeleteZag(FirmaID, xNiz, bImaDDC, VD, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate: ClientBase calls it once the Begin call completes, and the one-element
        ''' array it returns becomes e.Results in OnDeleteZagCompleted, with the String reply at
        ''' index 0. An exception thrown by EndDeleteZag is caught by ClientBase and reported
        ''' through e.Error rather than reaching the code that called DeleteZagAsync.
        ''' </summary>
        Private Function OnEndDeleteZag(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndDeleteZag(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion delegate, posted by ClientBase through the AsyncOperation created for the
        ''' call. Handlers therefore run on the synchronization context that was current when
        ''' DeleteZagAsync was called, for example a UI thread.
        ''' </summary>
        Private Sub OnDeleteZagCompleted(ByVal state As Object)
            ' DeleteZagCompletedEvent is the hidden backing field of the DeleteZagCompleted event;
            ' it is Nothing while no handler is attached, and then no event args are built or
            ' raised.
            If (Not (Me.DeleteZagCompletedEvent) Is Nothing) Then
                ' ClientBase passes its InvokeAsyncCompletedEventArgs as state; it carries the
                ' Results array, any Error, the Cancelled flag and the caller's UserState.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                ' The four values are copied into the operation-specific args type so handlers of
                ' this event get their own args class.
                RaiseEvent DeleteZagCompleted(Me, New DeleteZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so handlers cannot tell overlapping DeleteZag calls apart
        ''' by e.UserState.
        ''' </summary>
        Public Overloads Sub DeleteZagAsync(ByVal FirmaID As String, ByVal xNiz As String, ByVal bImaDDC As Boolean, ByVal VD As Short)
            Me.DeleteZagAsync(FirmaID, xNiz, bImaDDC, VD, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts DeleteZag without blocking the caller; the outcome, including any error, arrives
        ''' only through the DeleteZagCompleted event.
        ''' </summary>
        Public Overloads Sub DeleteZagAsync(ByVal FirmaID As String, ByVal xNiz As String, ByVal bImaDDC As Boolean, ByVal VD As Short, ByVal userState As Object)
            ' Each delegate is created on first use and stored in a field, so later calls reuse
            ' the same instance instead of allocating a new one.
            If (Me.onBeginDeleteZagDelegate Is Nothing) Then
                Me.onBeginDeleteZagDelegate = AddressOf Me.OnBeginDeleteZag
            End If
            If (Me.onEndDeleteZagDelegate Is Nothing) Then
                Me.onEndDeleteZagDelegate = AddressOf Me.OnEndDeleteZag
            End If
            If (Me.onDeleteZagCompletedDelegate Is Nothing) Then
                Me.onDeleteZagCompletedDelegate = AddressOf Me.OnDeleteZagCompleted
            End If
            ' The array order sets the indexes that OnBeginDeleteZag reads: FirmaID, xNiz, bImaDDC
            ' and VD land at 0 to 3. userState travels through ClientBase and comes back to
            ' handlers as e.UserState.
            MyBase.InvokeAsync(Me.onBeginDeleteZagDelegate, New Object() {FirmaID, xNiz, bImaDDC, VD}, Me.onEndDeleteZagDelegate, Me.onDeleteZagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous call: blocks until the service replies and returns its String result.
        ''' Channel faults and communication errors surface as exceptions here.
        ''' </summary>
        Public Function DeleteZagFakt(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal bImaDDC As Boolean) As String Implements ICloudRM.DeleteZagFakt
            Return MyBase.Channel.DeleteZagFakt(FirmaID, ZagID, bImaDDC)
        End Function
        
        ''' <summary>
        ''' Begin half of the Begin/End pair, hidden from default IntelliSense by
        ''' EditorBrowsableState.Advanced. Its IAsyncResult must be passed to EndDeleteZagFakt to
        ''' obtain the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDeleteZagFakt(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal bImaDDC As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM.BeginDeleteZagFakt
            Return MyBase.Channel.BeginDeleteZagFakt(FirmaID, ZagID, bImaDDC, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String reply of the call started by BeginDeleteZagFakt. It blocks if that
        ''' call has not finished and rethrows any error from it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDeleteZagFakt(ByVal result As System.IAsyncResult) As String Implements ICloudRM.EndDeleteZagFakt
            Return MyBase.Channel.EndDeleteZagFakt(result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID, ZagID and bImaDDC back by position. Unlike DeleteZag, index 1 here holds
        ''' a boxed Integer rather than a String.
        ''' </summary>
        Private Function OnBeginDeleteZagFakt(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim bImaDDC As Boolean = CType(inValues(2),Boolean)
            Return Me.BeginDeleteZagFakt(FirmaID, ZagID, bImaDDC, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The String reply becomes element 0 of e.Results for OnDeleteZagFaktCompleted.
        ''' </summary>
        Private Function OnEndDeleteZagFakt(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndDeleteZagFakt(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnDeleteZagFaktCompleted(ByVal state As Object)
            ' Skips building event args when DeleteZagFaktCompleted has no subscribers.
            If (Not (Me.DeleteZagFaktCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent DeleteZagFaktCompleted(Me, New DeleteZagFaktCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub DeleteZagFaktAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal bImaDDC As Boolean)
            Me.DeleteZagFaktAsync(FirmaID, ZagID, bImaDDC, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of DeleteZagFakt; its result reaches callers only through
        ''' DeleteZagFaktCompleted.
        ''' </summary>
        Public Overloads Sub DeleteZagFaktAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal bImaDDC As Boolean, ByVal userState As Object)
            If (Me.onBeginDeleteZagFaktDelegate Is Nothing) Then
                Me.onBeginDeleteZagFaktDelegate = AddressOf Me.OnBeginDeleteZagFakt
            End If
            If (Me.onEndDeleteZagFaktDelegate Is Nothing) Then
                Me.onEndDeleteZagFaktDelegate = AddressOf Me.OnEndDeleteZagFakt
            End If
            If (Me.onDeleteZagFaktCompletedDelegate Is Nothing) Then
                Me.onDeleteZagFaktCompletedDelegate = AddressOf Me.OnDeleteZagFaktCompleted
            End If
            ' For a ZagID of 42 the array is FirmaID, 42, bImaDDC, so OnBeginDeleteZagFakt reads
            ' 42 from inValues(1).
            MyBase.InvokeAsync(Me.onBeginDeleteZagFaktDelegate, New Object() {FirmaID, ZagID, bImaDDC}, Me.onEndDeleteZagFaktDelegate, Me.onDeleteZagFaktCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same shape as DeleteZagFakt: FirmaID, an Integer zagID and bImaDDC go to the channel,
        ''' and the String reply is returned as is.
        ''' </summary>
        Public Function DeleteZagPri(ByVal FirmaID As String, ByVal zagID As Integer, ByVal bImaDDC As Boolean) As String Implements ICloudRM.DeleteZagPri
            Return MyBase.Channel.DeleteZagPri(FirmaID, zagID, bImaDDC)
        End Function
        
        ''' <summary>
        ''' Starts DeleteZagPri on the channel; finish it with EndDeleteZagPri and the returned
        ''' IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDeleteZagPri(ByVal FirmaID As String, ByVal zagID As Integer, ByVal bImaDDC As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM.BeginDeleteZagPri
            Return MyBase.Channel.BeginDeleteZagPri(FirmaID, zagID, bImaDDC, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call started by BeginDeleteZagPri completes, then returns its String
        ''' reply or rethrows its error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDeleteZagPri(ByVal result As System.IAsyncResult) As String Implements ICloudRM.EndDeleteZagPri
            Return MyBase.Channel.EndDeleteZagPri(result)
        End Function
        
        ''' <summary>
        ''' Index 1 must hold the Integer zagID that DeleteZagPriAsync boxed. If a String ended up
        ''' in that slot, CType would try to convert it and fail unless it parsed as a number.
        ''' </summary>
        Private Function OnBeginDeleteZagPri(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim zagID As Integer = CType(inValues(1),Integer)
            Dim bImaDDC As Boolean = CType(inValues(2),Boolean)
            Return Me.BeginDeleteZagPri(FirmaID, zagID, bImaDDC, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the String reply as element 0 of the results array.
        ''' </summary>
        Private Function OnEndDeleteZagPri(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndDeleteZagPri(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnDeleteZagPriCompleted(ByVal state As Object)
            ' Raises DeleteZagPriCompleted only when a handler is attached.
            If (Not (Me.DeleteZagPriCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent DeleteZagPriCompleted(Me, New DeleteZagPriCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub DeleteZagPriAsync(ByVal FirmaID As String, ByVal zagID As Integer, ByVal bImaDDC As Boolean)
            Me.DeleteZagPriAsync(FirmaID, zagID, bImaDDC, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three DeleteZagPri delegates on first use, then hands them to InvokeAsync
        ''' together with the packed arguments.
        ''' </summary>
        Public Overloads Sub DeleteZagPriAsync(ByVal FirmaID As String, ByVal zagID As Integer, ByVal bImaDDC As Boolean, ByVal userState As Object)
            If (Me.onBeginDeleteZagPriDelegate Is Nothing) Then
                Me.onBeginDeleteZagPriDelegate = AddressOf Me.OnBeginDeleteZagPri
            End If
            If (Me.onEndDeleteZagPriDelegate Is Nothing) Then
                Me.onEndDeleteZagPriDelegate = AddressOf Me.OnEndDeleteZagPri
            End If
            If (Me.onDeleteZagPriCompletedDelegate Is Nothing) Then
                Me.onDeleteZagPriCompletedDelegate = AddressOf Me.OnDeleteZagPriCompleted
            End If
            ' Array order FirmaID, zagID, bImaDDC matches the indexes read in OnBeginDeleteZagPri.
            MyBase.InvokeAsync(Me.onBeginDeleteZagPriDelegate, New Object() {FirmaID, zagID, bImaDDC}, Me.onEndDeleteZagPriDelegate, Me.onDeleteZagPriCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike DeleteZagFakt and DeleteZagPri, the second argument nizID is a String, but the
        ''' call shape and String reply are otherwise the same.
        ''' </summary>
        Public Function DeleteZagPredRn(ByVal FirmaID As String, ByVal nizID As String, ByVal bImaDDC As Boolean) As String Implements ICloudRM.DeleteZagPredRn
            Return MyBase.Channel.DeleteZagPredRn(FirmaID, nizID, bImaDDC)
        End Function
        
        ''' <summary>
        ''' Starts DeleteZagPredRn; its IAsyncResult must be passed to EndDeleteZagPredRn.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDeleteZagPredRn(ByVal FirmaID As String, ByVal nizID As String, ByVal bImaDDC As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM.BeginDeleteZagPredRn
            Return MyBase.Channel.BeginDeleteZagPredRn(FirmaID, nizID, bImaDDC, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String reply of the matching BeginDeleteZagPredRn call, blocking until it is
        ''' available.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDeleteZagPredRn(ByVal result As System.IAsyncResult) As String Implements ICloudRM.EndDeleteZagPredRn
            Return MyBase.Channel.EndDeleteZagPredRn(result)
        End Function
        
        ''' <summary>
        ''' Index 1 holds the String nizID here, so both indexes 0 and 1 are Strings. Swapping
        ''' FirmaID and nizID in DeleteZagPredRnAsync would convert without error yet send the wrong
        ''' values.
        ''' </summary>
        Private Function OnBeginDeleteZagPredRn(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim nizID As String = CType(inValues(1),String)
            Dim bImaDDC As Boolean = CType(inValues(2),Boolean)
            Return Me.BeginDeleteZagPredRn(FirmaID, nizID, bImaDDC, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the String reply as element 0 of e.Results.
        ''' </summary>
        Private Function OnEndDeleteZagPredRn(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndDeleteZagPredRn(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnDeleteZagPredRnCompleted(ByVal state As Object)
            ' Only builds DeleteZagPredRnCompletedEventArgs when the event has subscribers.
            If (Not (Me.DeleteZagPredRnCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent DeleteZagPredRnCompleted(Me, New DeleteZagPredRnCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub DeleteZagPredRnAsync(ByVal FirmaID As String, ByVal nizID As String, ByVal bImaDDC As Boolean)
            Me.DeleteZagPredRnAsync(FirmaID, nizID, bImaDDC, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily caches the three DeleteZagPredRn delegates, then starts the call through
        ''' InvokeAsync.
        ''' </summary>
        Public Overloads Sub DeleteZagPredRnAsync(ByVal FirmaID As String, ByVal nizID As String, ByVal bImaDDC As Boolean, ByVal userState As Object)
            If (Me.onBeginDeleteZagPredRnDelegate Is Nothing) Then
                Me.onBeginDeleteZagPredRnDelegate = AddressOf Me.OnBeginDeleteZagPredRn
            End If
            If (Me.onEndDeleteZagPredRnDelegate Is Nothing) Then
                Me.onEndDeleteZagPredRnDelegate = AddressOf Me.OnEndDeleteZagPredRn
            End If
            If (Me.onDeleteZagPredRnCompletedDelegate Is Nothing) Then
                Me.onDeleteZagPredRnCompletedDelegate = AddressOf Me.OnDeleteZagPredRnCompleted
            End If
            ' FirmaID, nizID, bImaDDC at indexes 0, 1 and 2, matching OnBeginDeleteZagPredRn.
            MyBase.InvokeAsync(Me.onBeginDeleteZagPredRnDelegate, New Object() {FirmaID, nizID, bImaDDC}, Me.onEndDeleteZagPredRnDelegate, Me.onDeleteZagPredRnCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract form: the whole RobnoPopulateRequest goes to the channel and the whole
        ''' RobnoResponse comes back. It is marked Advanced, so IntelliSense offers the unwrapped
        ''' overload below by default.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridKalkZag(ByVal request As LineWin.CloudRM.RobnoPopulateRequest) As LineWin.CloudRM.RobnoResponse Implements ICloudRM.PopulateGridKalkZag
            Return MyBase.Channel.PopulateGridKalkZag(request)
        End Function
        
        ''' <summary>
        ''' Unwrapped form: copies the seven arguments into a new RobnoPopulateRequest and sends it
        ''' through the interface member. It then splits the RobnoResponse into the sMessage out
        ''' value and the returned retDS table.
        ''' </summary>
        Public Function PopulateGridKalkZag(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRM.RobnoPopulateRequest = New LineWin.CloudRM.RobnoPopulateRequest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            ' Casting Me to ICloudRM calls the request-typed interface implementation, which
            ' forwards to MyBase.Channel.
            Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).PopulateGridKalkZag(inValue)
            ' sMessage is set only after the call returns, so if the call throws, the caller's
            ' variable keeps its previous value.
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Starts the message-contract form of PopulateGridKalkZag; finish it with either
        ''' EndPopulateGridKalkZag overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridKalkZag(ByVal request As LineWin.CloudRM.RobnoPopulateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM.BeginPopulateGridKalkZag
            Return MyBase.Channel.BeginPopulateGridKalkZag(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same RobnoPopulateRequest as the synchronous overload and starts it with the
        ''' caller's callback and asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridKalkZag(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM.RobnoPopulateRequest = New LineWin.CloudRM.RobnoPopulateRequest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            Return CType(Me,LineWin.CloudRM.ICloudRM).BeginPopulateGridKalkZag(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the raw RobnoResponse of the matching Begin call, blocking until it has arrived.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridKalkZag(ByVal result As System.IAsyncResult) As LineWin.CloudRM.RobnoResponse Implements ICloudRM.EndPopulateGridKalkZag
            Return MyBase.Channel.EndPopulateGridKalkZag(result)
        End Function
        
        ''' <summary>
        ''' Ends the call through the interface member, then copies the response's sMessage into the
        ''' out parameter and returns retDS.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridKalkZag(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).EndPopulateGridKalkZag(result)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' PopulateGridKalkZagAsync packs FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer in that
        ''' order, so Konto is read from index 2 and Juzer from index 6. The Short values sit at 1,
        ''' 3, 4 and 5, so swapping two of them would convert cleanly yet send the wrong numbers.
        ''' </summary>
        Private Function OnBeginPopulateGridKalkZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Godina As Short = CType(inValues(1),Short)
            Dim Konto As String = CType(inValues(2),String)
            Dim Mjesec As Short = CType(inValues(3),Short)
            Dim VD As Short = CType(inValues(4),Short)
            Dim Vrsta As Short = CType(inValues(5),Short)
            Dim Juzer As String = CType(inValues(6),String)
            Return Me.BeginPopulateGridKalkZag(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' GetDefaultValueForInitialization returns the type's default, Nothing for String, so the
        ''' ByRef local has a value before EndPopulateGridKalkZag fills it.
        ''' </summary>
        Private Function OnEndPopulateGridKalkZag(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndPopulateGridKalkZag(result, sMessage)
            ' sMessage goes to index 0 and the DataTable to index 1. Handlers receive this array
            ' as e.Results, so that order must not change.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnPopulateGridKalkZagCompleted(ByVal state As Object)
            ' Raises PopulateGridKalkZagCompleted only when a handler is attached; Error and
            ' Cancelled pass through unchanged.
            If (Not (Me.PopulateGridKalkZagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridKalkZagCompleted(Me, New PopulateGridKalkZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub PopulateGridKalkZagAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String)
            Me.PopulateGridKalkZagAsync(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the PopulateGridKalkZag delegates on first use and starts the call without
        ''' blocking; the table and message arrive only through the completed event.
        ''' </summary>
        Public Overloads Sub PopulateGridKalkZagAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal userState As Object)
            If (Me.onBeginPopulateGridKalkZagDelegate Is Nothing) Then
                Me.onBeginPopulateGridKalkZagDelegate = AddressOf Me.OnBeginPopulateGridKalkZag
            End If
            If (Me.onEndPopulateGridKalkZagDelegate Is Nothing) Then
                Me.onEndPopulateGridKalkZagDelegate = AddressOf Me.OnEndPopulateGridKalkZag
            End If
            If (Me.onPopulateGridKalkZagCompletedDelegate Is Nothing) Then
                Me.onPopulateGridKalkZagCompletedDelegate = AddressOf Me.OnPopulateGridKalkZagCompleted
            End If
            ' Godina, Mjesec, VD and Vrsta are boxed as Short here, so OnBeginPopulateGridKalkZag
            ' reads them back as Short.
            MyBase.InvokeAsync(Me.onBeginPopulateGridKalkZagDelegate, New Object() {FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer}, Me.onEndPopulateGridKalkZagDelegate, Me.onPopulateGridKalkZagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes a RobnoStavkeRequest, which here carries only FirmaID and ZagID, and returns the
        ''' same RobnoResponse type used by the Zag queries.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridKalkSta(ByVal request As LineWin.CloudRM.RobnoStavkeRequest) As LineWin.CloudRM.RobnoResponse Implements ICloudRM.PopulateGridKalkSta
            Return MyBase.Channel.PopulateGridKalkSta(request)
        End Function
        
        ''' <summary>
        ''' Wraps FirmaID and ZagID into a RobnoStavkeRequest and unwraps the reply into the
        ''' sMessage out value and the retDS table.
        ''' </summary>
        Public Function PopulateGridKalkSta(ByVal FirmaID As String, ByVal ZagID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRM.RobnoStavkeRequest = New LineWin.CloudRM.RobnoStavkeRequest()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            ' Goes through the interface member so the request-typed implementation forwards it to
            ' the channel.
            Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).PopulateGridKalkSta(inValue)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridKalkSta(ByVal request As LineWin.CloudRM.RobnoStavkeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM.BeginPopulateGridKalkSta
            Return MyBase.Channel.BeginPopulateGridKalkSta(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart of the unwrapped overload: builds the same two-field request
        ''' and starts it with the caller's callback.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridKalkSta(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM.RobnoStavkeRequest = New LineWin.CloudRM.RobnoStavkeRequest()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            Return CType(Me,LineWin.CloudRM.ICloudRM).BeginPopulateGridKalkSta(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the raw RobnoResponse of the matching Begin call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridKalkSta(ByVal result As System.IAsyncResult) As LineWin.CloudRM.RobnoResponse Implements ICloudRM.EndPopulateGridKalkSta
            Return MyBase.Channel.EndPopulateGridKalkSta(result)
        End Function
        
        ''' <summary>
        ''' Unwraps the RobnoResponse the same way as the synchronous overload: sMessage out, retDS
        ''' returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridKalkSta(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).EndPopulateGridKalkSta(result)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Only two slots are read: FirmaID at index 0 and the Integer ZagID at index 1.
        ''' </summary>
        Private Function OnBeginPopulateGridKalkSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginPopulateGridKalkSta(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Initialises the ByRef local to Nothing before EndPopulateGridKalkSta assigns it.
        ''' </summary>
        Private Function OnEndPopulateGridKalkSta(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndPopulateGridKalkSta(result, sMessage)
            ' Same layout as the Zag query: message at index 0, DataTable at index 1.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnPopulateGridKalkStaCompleted(ByVal state As Object)
            ' Skips building event args when PopulateGridKalkStaCompleted has no subscribers.
            If (Not (Me.PopulateGridKalkStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridKalkStaCompleted(Me, New PopulateGridKalkStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub PopulateGridKalkStaAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            Me.PopulateGridKalkStaAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three PopulateGridKalkSta delegates and starts the call through InvokeAsync.
        ''' </summary>
        Public Overloads Sub PopulateGridKalkStaAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            If (Me.onBeginPopulateGridKalkStaDelegate Is Nothing) Then
                Me.onBeginPopulateGridKalkStaDelegate = AddressOf Me.OnBeginPopulateGridKalkSta
            End If
            If (Me.onEndPopulateGridKalkStaDelegate Is Nothing) Then
                Me.onEndPopulateGridKalkStaDelegate = AddressOf Me.OnEndPopulateGridKalkSta
            End If
            If (Me.onPopulateGridKalkStaCompletedDelegate Is Nothing) Then
                Me.onPopulateGridKalkStaCompletedDelegate = AddressOf Me.OnPopulateGridKalkStaCompleted
            End If
            ' FirmaID and ZagID at indexes 0 and 1, matching OnBeginPopulateGridKalkSta.
            MyBase.InvokeAsync(Me.onBeginPopulateGridKalkStaDelegate, New Object() {FirmaID, ZagID}, Me.onEndPopulateGridKalkStaDelegate, Me.onPopulateGridKalkStaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same request and response types and the same seven inputs as PopulateGridKalkZag, but
        ''' forwarded to the separate PopulateGridNarKupacaZag operation on the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridNarKupacaZag(ByVal request As LineWin.CloudRM.RobnoPopulateRequest) As LineWin.CloudRM.RobnoResponse Implements ICloudRM.PopulateGridNarKupacaZag
            Return MyBase.Channel.PopulateGridNarKupacaZag(request)
        End Function
        
        ''' <summary>
        ''' Builds a RobnoPopulateRequest from the seven arguments and splits the RobnoResponse into
        ''' the sMessage out value and the returned retDS.
        ''' </summary>
        Public Function PopulateGridNarKupacaZag(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRM.RobnoPopulateRequest = New LineWin.CloudRM.RobnoPopulateRequest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            ' Dispatches through ICloudRM so the request-typed implementation reaches the channel.
            Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).PopulateGridNarKupacaZag(inValue)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Starts the message-contract form; finish it with either EndPopulateGridNarKupacaZag
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridNarKupacaZag(ByVal request As LineWin.CloudRM.RobnoPopulateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM.BeginPopulateGridNarKupacaZag
            Return MyBase.Channel.BeginPopulateGridNarKupacaZag(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Fills the request exactly as the synchronous overload does, then starts it with the
        ''' caller's callback and asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridNarKupacaZag(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM.RobnoPopulateRequest = New LineWin.CloudRM.RobnoPopulateRequest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            Return CType(Me,LineWin.CloudRM.ICloudRM).BeginPopulateGridNarKupacaZag(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the raw RobnoResponse of the matching Begin call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridNarKupacaZag(ByVal result As System.IAsyncResult) As LineWin.CloudRM.RobnoResponse Implements ICloudRM.EndPopulateGridNarKupacaZag
            Return MyBase.Channel.EndPopulateGridNarKupacaZag(result)
        End Function
        
        ''' <summary>
        ''' Copies sMessage from the response into the out parameter and returns retDS.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridNarKupacaZag(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).EndPopulateGridNarKupacaZag(result)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Same index layout as OnBeginPopulateGridKalkZag: Strings at 0, 2 and 6 and Shorts at 1,
        ''' 3, 4 and 5.
        ''' </summary>
        Private Function OnBeginPopulateGridNarKupacaZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Godina As Short = CType(inValues(1),Short)
            Dim Konto As String = CType(inValues(2),String)
            Dim Mjesec As Short = CType(inValues(3),Short)
            Dim VD As Short = CType(inValues(4),Short)
            Dim Vrsta As Short = CType(inValues(5),Short)
            Dim Juzer As String = CType(inValues(6),String)
            Return Me.BeginPopulateGridNarKupacaZag(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The ByRef local starts as Nothing and is filled by EndPopulateGridNarKupacaZag.
        ''' </summary>
        Private Function OnEndPopulateGridNarKupacaZag(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndPopulateGridNarKupacaZag(result, sMessage)
            ' Message at index 0 and DataTable at index 1, the order the completed handlers
            ' receive in e.Results.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnPopulateGridNarKupacaZagCompleted(ByVal state As Object)
            ' Raises PopulateGridNarKupacaZagCompleted only when a handler is attached.
            If (Not (Me.PopulateGridNarKupacaZagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridNarKupacaZagCompleted(Me, New PopulateGridNarKupacaZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub PopulateGridNarKupacaZagAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String)
            Me.PopulateGridNarKupacaZagAsync(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three PopulateGridNarKupacaZag delegates on first use and starts the call
        ''' without blocking.
        ''' </summary>
        Public Overloads Sub PopulateGridNarKupacaZagAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal userState As Object)
            If (Me.onBeginPopulateGridNarKupacaZagDelegate Is Nothing) Then
                Me.onBeginPopulateGridNarKupacaZagDelegate = AddressOf Me.OnBeginPopulateGridNarKupacaZag
            End If
            If (Me.onEndPopulateGridNarKupacaZagDelegate Is Nothing) Then
                Me.onEndPopulateGridNarKupacaZagDelegate = AddressOf Me.OnEndPopulateGridNarKupacaZag
            End If
            If (Me.onPopulateGridNarKupacaZagCompletedDelegate Is Nothing) Then
                Me.onPopulateGridNarKupacaZagCompletedDelegate = AddressOf Me.OnPopulateGridNarKupacaZagCompleted
            End If
            ' The array order here must match the seven indexes read in
            ' OnBeginPopulateGridNarKupacaZag.
            MyBase.InvokeAsync(Me.onBeginPopulateGridNarKupacaZagDelegate, New Object() {FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer}, Me.onEndPopulateGridNarKupacaZagDelegate, Me.onPopulateGridNarKupacaZagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract entry for PopulateGridNarKupacaSta: forwards a RobnoStavkeRequest to
        ''' the channel and returns the raw RobnoResponse, leaving the caller to read sMessage and
        ''' retDS from it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridNarKupacaSta(ByVal request As LineWin.CloudRM.RobnoStavkeRequest) As LineWin.CloudRM.RobnoResponse Implements ICloudRM.PopulateGridNarKupacaSta
            Return MyBase.Channel.PopulateGridNarKupacaSta(request)
        End Function
        
    End Class
    
End Namespace
