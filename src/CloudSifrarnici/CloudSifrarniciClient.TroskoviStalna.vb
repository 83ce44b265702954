' Client-side proxy members for a WCF service that saves and deletes entries in several code
' lists. Save and delete operations appear as a blocking call, a Begin/End pair and an event-based
' Async call. Blocking and Begin/End members go straight to MyBase.Channel, so they run on the
' caller's thread and throw service faults directly. The event-based path goes through
' ClientBase.InvokeAsync, in this order: the Async method packs its arguments into an object
' array, an OnBegin helper unpacks them by position and starts the Begin call, an OnEnd helper
' packs the reply into another array, and an On...Completed helper raises the public event. Each
' operation caches its own three helper delegates in instance fields the first time its Async
' method runs.
Option Strict On
Option Explicit On


Namespace CloudSifrarnici
    
    Partial Public Class CloudSifrarniciClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici)
        Implements LineWin.CloudSifrarnici.ICloudSifrarnici
        
        ''' <summary>
        ''' Completion callback that InvokeAsync posts after the end step. The state is the
        ''' InvokeAsyncCompletedEventArgs built by ClientBase, carrying the array returned by the
        ''' end delegate, any exception caught while ending, the cancel flag and the caller's
        ''' userState.
        ''' </summary>
        Private Sub OnUpdate_Politike_VrijemeDoCompleted(ByVal state As Object)
            ' Update_Politike_VrijemeDoCompletedEvent is the hidden backing field VB creates for
            ' the event. Testing it skips the cast and the args allocation when no handler is
            ' attached; RaiseEvent alone would already do nothing in that case.
            If (Not (Me.Update_Politike_VrijemeDoCompletedEvent) Is Nothing) Then
                ' InvokeAsync supplies this type as state, so the cast holds on that path; calling
                ' this method directly with another object would throw InvalidCastException.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged, so a
                ' handler should check Error before trusting any result value.
                RaiseEvent Update_Politike_VrijemeDoCompleted(Me, New Update_Politike_VrijemeDoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; it forwards Nothing, so handlers cannot tell overlapping
        ''' calls apart by their state.
        ''' </summary>
        Public Sub Update_Politike_VrijemeDoAsync(ByVal FirmaID As String)
            Me.Update_Politike_VrijemeDoAsync(FirmaID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once without blocking; the outcome is delivered only through the
        ''' Update_Politike_VrijemeDoCompleted event.
        ''' </summary>
        Public Sub Update_Politike_VrijemeDoAsync(ByVal FirmaID As String, ByVal userState As Object)
            ' Each delegate field is filled on first use and reused by every later call on this
            ' client instance, so repeated Async calls do not allocate new delegates.
            If (Me.onBeginUpdate_Politike_VrijemeDoDelegate Is Nothing) Then
                Me.onBeginUpdate_Politike_VrijemeDoDelegate = AddressOf Me.OnBeginUpdate_Politike_VrijemeDo
            End If
            If (Me.onEndUpdate_Politike_VrijemeDoDelegate Is Nothing) Then
                Me.onEndUpdate_Politike_VrijemeDoDelegate = AddressOf Me.OnEndUpdate_Politike_VrijemeDo
            End If
            If (Me.onUpdate_Politike_VrijemeDoCompletedDelegate Is Nothing) Then
                Me.onUpdate_Politike_VrijemeDoCompletedDelegate = AddressOf Me.OnUpdate_Politike_VrijemeDoCompleted
            End If
            ' InvokeAsync runs the begin delegate with the one-element array {FirmaID}, runs the
            ' end delegate when the channel finishes, then posts the completed delegate through
            ' the synchronization context captured at this call, so in a UI app the event is
            ' raised on the calling UI thread. Exceptions thrown while ending arrive in the
            ' event's Error instead of being thrown here.
            MyBase.InvokeAsync(Me.onBeginUpdate_Politike_VrijemeDoDelegate, New Object() {FirmaID}, Me.onEndUpdate_Politike_VrijemeDoDelegate, Me.onUpdate_Politike_VrijemeDoCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract form: the whole request travels as one SifReq3 and the reply returns as
        ''' one SifResp3. It satisfies the interface member and is hidden from ordinary IntelliSense
        ''' by the EditorBrowsable setting; the unwrapped overload below is the everyday entry
        ''' point.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Snimi_Troskovi(ByVal request As LineWin.CloudSifrarnici.SifReq3) As LineWin.CloudSifrarnici.SifResp3 Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Snimi_Troskovi
            ' Runs on the calling thread and blocks until the reply arrives; communication errors
            ' and service faults surface as exceptions.
            Return MyBase.Channel.Snimi_Troskovi(request)
        End Function
        
        ''' <summary>
        ''' Unwrapped save: builds a SifReq3 from the three arguments, makes the blocking call and
        ''' splits the SifResp3 into a return value and two ByRef outputs. Example: a reply with
        ''' newID 57 and tmpID 3 returns 57, writes 3 into tmpID and copies the reply's message into
        ''' sMessage. OutAttribute only marks the parameters as outputs in metadata; VB still passes
        ''' them ByRef, so callers must supply assignable variables.
        ''' </summary>
        Public Function Snimi_Troskovi(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String, <System.Runtime.InteropServices.OutAttribute()> ByRef tmpID As Integer) As Integer
            Dim inValue As LineWin.CloudSifrarnici.SifReq3 = New LineWin.CloudSifrarnici.SifReq3()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.DSS = DSS
            ' Casting Me to the interface selects the message-contract member, so the call reaches
            ' the channel instead of re-entering this overload.
            Dim retVal As LineWin.CloudSifrarnici.SifResp3 = CType(Me,LineWin.CloudSifrarnici.ICloudSifrarnici).Snimi_Troskovi(inValue)
            ' The outputs are assigned only after the call returns; if it throws, sMessage and
            ' tmpID keep the values the caller held before.
            sMessage = retVal.sMessage
            tmpID = retVal.tmpID
            ' newID becomes the function result, while tmpID and sMessage travel back through the
            ' ByRef parameters.
            Return retVal.newID
        End Function
        
        ''' <summary>
        ''' Starts the message-contract call and returns the channel's IAsyncResult; that result
        ''' must later go to EndSnimi_Troskovi once to collect the reply or its exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimi_Troskovi(ByVal request As LineWin.CloudSifrarnici.SifReq3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginSnimi_Troskovi
            Return MyBase.Channel.BeginSnimi_Troskovi(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unwrapped Begin: fills a SifReq3 the same way the blocking overload does, then starts
        ''' the call through the interface member. OnBeginSnimi_Troskovi uses this overload, so the
        ''' fields set here decide what the event-based save sends.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimi_Troskovi(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudSifrarnici.SifReq3 = New LineWin.CloudSifrarnici.SifReq3()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.DSS = DSS
            ' asyncState is passed through untouched and comes back on the IAsyncResult for the
            ' callback to read.
            Return CType(Me,LineWin.CloudSifrarnici.ICloudSifrarnici).BeginSnimi_Troskovi(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks if the call started by BeginSnimi_Troskovi has not yet completed, then returns
        ''' the reply or rethrows the service failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimi_Troskovi(ByVal result As System.IAsyncResult) As LineWin.CloudSifrarnici.SifResp3 Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndSnimi_Troskovi
            Return MyBase.Channel.EndSnimi_Troskovi(result)
        End Function
        
        ''' <summary>
        ''' Unwrapped End with the same split as the blocking overload, so sMessage and tmpID are
        ''' set only when the reply arrives without an exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimi_Troskovi(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String, <System.Runtime.InteropServices.OutAttribute()> ByRef tmpID As Integer) As Integer
            Dim retVal As LineWin.CloudSifrarnici.SifResp3 = CType(Me,LineWin.CloudSifrarnici.ICloudSifrarnici).EndSnimi_Troskovi(result)
            sMessage = retVal.sMessage
            tmpID = retVal.tmpID
            Return retVal.newID
        End Function
        
        ''' <summary>
        ''' Begin step for InvokeAsync. Positions must match the array built in Snimi_TroskoviAsync:
        ''' slot 0 FirmaID, slot 1 isNew, slot 2 DSS. For Snimi_TroskoviAsync(F1, True, ds) the
        ''' array is {F1, True, ds}; reordering either side would make these casts throw or swap
        ''' values.
        ''' </summary>
        Private Function OnBeginSnimi_Troskovi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' With Option Strict On, CType unboxes the stored Boolean; anything but a Boolean in
            ' slot 1 throws InvalidCastException.
            Dim isNew As Boolean = CType(inValues(1),Boolean)
            Dim DSS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Return Me.BeginSnimi_Troskovi(FirmaID, isNew, DSS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End step for InvokeAsync: turns the reply into the object array that ClientBase stores
        ''' as Results on the completed event args.
        ''' </summary>
        Private Function OnEndSnimi_Troskovi(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization yields the type's default, Nothing for String and 0
            ' for Integer; the locals only need a starting value before being passed ByRef.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim tmpID As Integer = Me.GetDefaultValueForInitialization(Of Integer)()
            Dim retVal As Integer = Me.EndSnimi_Troskovi(result, sMessage, tmpID)
            ' Order is sMessage, tmpID, then the returned newID, so Results(0), Results(1) and
            ' Results(2) hold them in that order when Snimi_TroskoviCompletedEventArgs receives
            ' the array.
            Return New Object() {sMessage, tmpID, retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback for the save; raises Snimi_TroskoviCompleted only when a handler is
        ''' attached, handing over the three-slot Results array.
        ''' </summary>
        Private Sub OnSnimi_TroskoviCompleted(ByVal state As Object)
            If (Not (Me.Snimi_TroskoviCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Snimi_TroskoviCompleted(Me, New Snimi_TroskoviCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; passes Nothing.
        ''' </summary>
        Public Sub Snimi_TroskoviAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet)
            Me.Snimi_TroskoviAsync(FirmaID, isNew, DSS, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based save that returns immediately; the new ID, temporary ID and message reach
        ''' the caller only through Snimi_TroskoviCompleted.
        ''' </summary>
        Public Sub Snimi_TroskoviAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginSnimi_TroskoviDelegate Is Nothing) Then
                Me.onBeginSnimi_TroskoviDelegate = AddressOf Me.OnBeginSnimi_Troskovi
            End If
            If (Me.onEndSnimi_TroskoviDelegate Is Nothing) Then
                Me.onEndSnimi_TroskoviDelegate = AddressOf Me.OnEndSnimi_Troskovi
            End If
            If (Me.onSnimi_TroskoviCompletedDelegate Is Nothing) Then
                Me.onSnimi_TroskoviCompletedDelegate = AddressOf Me.OnSnimi_TroskoviCompleted
            End If
            ' The array order {FirmaID, isNew, DSS} is what OnBeginSnimi_Troskovi reads back by
            ' index.
            MyBase.InvokeAsync(Me.onBeginSnimi_TroskoviDelegate, New Object() {FirmaID, isNew, DSS}, Me.onEndSnimi_TroskoviDelegate, Me.onSnimi_TroskoviCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking delete that uses plain parameters rather than a message contract and returns
        ''' the service's String reply as received.
        ''' </summary>
        Public Function Brisi_Troskovi(ByVal Firma As String, ByVal ID As String) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Brisi_Troskovi
            Return MyBase.Channel.Brisi_Troskovi(Firma, ID)
        End Function
        
        ''' <summary>
        ''' Begin/End pair for the delete; each IAsyncResult from Begin is passed to
        ''' EndBrisi_Troskovi once.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBrisi_Troskovi(ByVal Firma As String, ByVal ID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginBrisi_Troskovi
            Return MyBase.Channel.BeginBrisi_Troskovi(Firma, ID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndBrisi_Troskovi(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndBrisi_Troskovi
            Return MyBase.Channel.EndBrisi_Troskovi(result)
        End Function
        
        ''' <summary>
        ''' Unpacks {Firma, ID} in the order Brisi_TroskoviAsync built it; both slots are Strings,
        ''' so a Nothing entry casts to Nothing instead of failing.
        ''' </summary>
        Private Function OnBeginBrisi_Troskovi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ID As String = CType(inValues(1),String)
            Return Me.BeginBrisi_Troskovi(Firma, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single String reply in a one-element array, which becomes Results(0) on the
        ''' completed event.
        ''' </summary>
        Private Function OnEndBrisi_Troskovi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndBrisi_Troskovi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Brisi_TroskoviCompleted with the one-slot Results only when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnBrisi_TroskoviCompleted(ByVal state As Object)
            If (Not (Me.Brisi_TroskoviCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Brisi_TroskoviCompleted(Me, New Brisi_TroskoviCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; passes Nothing.
        ''' </summary>
        Public Sub Brisi_TroskoviAsync(ByVal Firma As String, ByVal ID As String)
            Me.Brisi_TroskoviAsync(Firma, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based delete: caches its three helper delegates on first use, like the other Async
        ''' methods, then hands off to InvokeAsync.
        ''' </summary>
        Public Sub Brisi_TroskoviAsync(ByVal Firma As String, ByVal ID As String, ByVal userState As Object)
            If (Me.onBeginBrisi_TroskoviDelegate Is Nothing) Then
                Me.onBeginBrisi_TroskoviDelegate = AddressOf Me.OnBeginBrisi_Troskovi
            End If
            If (Me.onEndBrisi_TroskoviDelegate Is Nothing) Then
                Me.onEndBrisi_TroskoviDelegate = AddressOf Me.OnEndBrisi_Troskovi
            End If
            If (Me.onBrisi_TroskoviCompletedDelegate Is Nothing) Then
                Me.onBrisi_TroskoviCompletedDelegate = AddressOf Me.OnBrisi_TroskoviCompleted
            End If
            ' The array {Firma, ID} must keep this order for OnBeginBrisi_Troskovi.
            MyBase.InvokeAsync(Me.onBeginBrisi_TroskoviDelegate, New Object() {Firma, ID}, Me.onEndBrisi_TroskoviDelegate, Me.onBrisi_TroskoviCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking save for this code list; unlike Snimi_Troskovi it sends Firma, isNew and DSS as
        ''' separate parameters and gets back a single String instead of IDs.
        ''' </summary>
        Public Function Snimi_Stalna(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Snimi_Stalna
            Return MyBase.Channel.Snimi_Stalna(Firma, isNew, DSS)
        End Function
        
        ''' <summary>
        ''' Begin/End pair forwards straight to the channel; no request object is built for this
        ''' operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimi_Stalna(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginSnimi_Stalna
            Return MyBase.Channel.BeginSnimi_Stalna(Firma, isNew, DSS, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimi_Stalna(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndSnimi_Stalna
            Return MyBase.Channel.EndSnimi_Stalna(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the three-slot array from Snimi_StalnaAsync: slot 0 Firma, slot 1 isNew, slot 2
        ''' DSS.
        ''' </summary>
        Private Function OnBeginSnimi_Stalna(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim isNew As Boolean = CType(inValues(1),Boolean)
            Dim DSS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Return Me.BeginSnimi_Stalna(Firma, isNew, DSS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Only one value comes back, so Results has length 1.
        ''' </summary>
        Private Function OnEndSnimi_Stalna(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndSnimi_Stalna(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Snimi_StalnaCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnSnimi_StalnaCompleted(ByVal state As Object)
            If (Not (Me.Snimi_StalnaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Snimi_StalnaCompleted(Me, New Snimi_StalnaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; passes Nothing.
        ''' </summary>
        Public Sub Snimi_StalnaAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet)
            Me.Snimi_StalnaAsync(Firma, isNew, DSS, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same flow as the other Async saves; the delegates cached here sit in their own fields,
        ''' so each operation keeps an independent set.
        ''' </summary>
        Public Sub Snimi_StalnaAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginSnimi_StalnaDelegate Is Nothing) Then
                Me.onBeginSnimi_StalnaDelegate = AddressOf Me.OnBeginSnimi_Stalna
            End If
            If (Me.onEndSnimi_StalnaDelegate Is Nothing) Then
                Me.onEndSnimi_StalnaDelegate = AddressOf Me.OnEndSnimi_Stalna
            End If
            If (Me.onSnimi_StalnaCompletedDelegate Is Nothing) Then
                Me.onSnimi_StalnaCompletedDelegate = AddressOf Me.OnSnimi_StalnaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSnimi_StalnaDelegate, New Object() {Firma, isNew, DSS}, Me.onEndSnimi_StalnaDelegate, Me.onSnimi_StalnaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking delete keyed by Firma and Sifra; the String reply is returned as received.
        ''' </summary>
        Public Function Brisi_Stalna(ByVal Firma As String, ByVal Sifra As String) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Brisi_Stalna
            Return MyBase.Channel.Brisi_Stalna(Firma, Sifra)
        End Function
        
        ''' <summary>
        ''' Begin/End pair forwarding to the channel; pair each Begin result with exactly one End
        ''' call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBrisi_Stalna(ByVal Firma As String, ByVal Sifra As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginBrisi_Stalna
            Return MyBase.Channel.BeginBrisi_Stalna(Firma, Sifra, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndBrisi_Stalna(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndBrisi_Stalna
            Return MyBase.Channel.EndBrisi_Stalna(result)
        End Function
        
        ''' <summary>
        ''' Slot 0 is Firma and slot 1 is Sifra, matching the array built in Brisi_StalnaAsync.
        ''' </summary>
        Private Function OnBeginBrisi_Stalna(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Sifra As String = CType(inValues(1),String)
            Return Me.BeginBrisi_Stalna(Firma, Sifra, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the String reply as Results(0).
        ''' </summary>
        Private Function OnEndBrisi_Stalna(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndBrisi_Stalna(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Brisi_StalnaCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnBrisi_StalnaCompleted(ByVal state As Object)
            If (Not (Me.Brisi_StalnaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Brisi_StalnaCompleted(Me, New Brisi_StalnaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; passes Nothing.
        ''' </summary>
        Public Sub Brisi_StalnaAsync(ByVal Firma As String, ByVal Sifra As String)
            Me.Brisi_StalnaAsync(Firma, Sifra, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based delete: lazily caches its delegates, then starts the call through
        ''' InvokeAsync with {Firma, Sifra}.
        ''' </summary>
        Public Sub Brisi_StalnaAsync(ByVal Firma As String, ByVal Sifra As String, ByVal userState As Object)
            If (Me.onBeginBrisi_StalnaDelegate Is Nothing) Then
                Me.onBeginBrisi_StalnaDelegate = AddressOf Me.OnBeginBrisi_Stalna
            End If
            If (Me.onEndBrisi_StalnaDelegate Is Nothing) Then
                Me.onEndBrisi_StalnaDelegate = AddressOf Me.OnEndBrisi_Stalna
            End If
            If (Me.onBrisi_StalnaCompletedDelegate Is Nothing) Then
                Me.onBrisi_StalnaCompletedDelegate = AddressOf Me.OnBrisi_StalnaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginBrisi_StalnaDelegate, New Object() {Firma, Sifra}, Me.onEndBrisi_StalnaDelegate, Me.onBrisi_StalnaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Save with the same shape as Snimi_Stalna: Firma, an isNew flag and a DataSet in, one
        ''' String out, with no message contract.
        ''' </summary>
        Public Function Snimi_NomGrupe(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Snimi_NomGrupe
            Return MyBase.Channel.Snimi_NomGrupe(Firma, isNew, DSS)
        End Function
        
        ''' <summary>
        ''' Begin/End pair forwarding to the channel with the same three parameters as the blocking
        ''' call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimi_NomGrupe(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginSnimi_NomGrupe
            Return MyBase.Channel.BeginSnimi_NomGrupe(Firma, isNew, DSS, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimi_NomGrupe(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndSnimi_NomGrupe
            Return MyBase.Channel.EndSnimi_NomGrupe(result)
        End Function
        
        ''' <summary>
        ''' Slot order 0 Firma, 1 isNew, 2 DSS must match Snimi_NomGrupeAsync; a wrong type in any
        ''' slot throws InvalidCastException.
        ''' </summary>
        Private Function OnBeginSnimi_NomGrupe(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim isNew As Boolean = CType(inValues(1),Boolean)
            Dim DSS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Return Me.BeginSnimi_NomGrupe(Firma, isNew, DSS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the String reply as Results(0).
        ''' </summary>
        Private Function OnEndSnimi_NomGrupe(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndSnimi_NomGrupe(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Snimi_NomGrupeCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnSnimi_NomGrupeCompleted(ByVal state As Object)
            If (Not (Me.Snimi_NomGrupeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Snimi_NomGrupeCompleted(Me, New Snimi_NomGrupeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; passes Nothing.
        ''' </summary>
        Public Sub Snimi_NomGrupeAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet)
            Me.Snimi_NomGrupeAsync(Firma, isNew, DSS, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based save for this code list; caches its delegates on first use and returns
        ''' before the service replies.
        ''' </summary>
        Public Sub Snimi_NomGrupeAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginSnimi_NomGrupeDelegate Is Nothing) Then
                Me.onBeginSnimi_NomGrupeDelegate = AddressOf Me.OnBeginSnimi_NomGrupe
            End If
            If (Me.onEndSnimi_NomGrupeDelegate Is Nothing) Then
                Me.onEndSnimi_NomGrupeDelegate = AddressOf Me.OnEndSnimi_NomGrupe
            End If
            If (Me.onSnimi_NomGrupeCompletedDelegate Is Nothing) Then
                Me.onSnimi_NomGrupeCompletedDelegate = AddressOf Me.OnSnimi_NomGrupeCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSnimi_NomGrupeDelegate, New Object() {Firma, isNew, DSS}, Me.onEndSnimi_NomGrupeDelegate, Me.onSnimi_NomGrupeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking delete keyed by Firma and Sifra, returning the service's String reply.
        ''' </summary>
        Public Function Brisi_NomGrupe(ByVal Firma As String, ByVal Sifra As String) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Brisi_NomGrupe
            Return MyBase.Channel.Brisi_NomGrupe(Firma, Sifra)
        End Function
        
        ''' <summary>
        ''' Begin/End pair forwarding to the channel; errors surface when End is called.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBrisi_NomGrupe(ByVal Firma As String, ByVal Sifra As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginBrisi_NomGrupe
            Return MyBase.Channel.BeginBrisi_NomGrupe(Firma, Sifra, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndBrisi_NomGrupe(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndBrisi_NomGrupe
            Return MyBase.Channel.EndBrisi_NomGrupe(result)
        End Function
        
        ''' <summary>
        ''' Reads Firma from slot 0 and Sifra from slot 1, as packed by Brisi_NomGrupeAsync.
        ''' </summary>
        Private Function OnBeginBrisi_NomGrupe(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Sifra As String = CType(inValues(1),String)
            Return Me.BeginBrisi_NomGrupe(Firma, Sifra, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the String reply as Results(0).
        ''' </summary>
        Private Function OnEndBrisi_NomGrupe(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndBrisi_NomGrupe(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Brisi_NomGrupeCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnBrisi_NomGrupeCompleted(ByVal state As Object)
            If (Not (Me.Brisi_NomGrupeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Brisi_NomGrupeCompleted(Me, New Brisi_NomGrupeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; passes Nothing.
        ''' </summary>
        Public Sub Brisi_NomGrupeAsync(ByVal Firma As String, ByVal Sifra As String)
            Me.Brisi_NomGrupeAsync(Firma, Sifra, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based delete; the result and any error arrive through Brisi_NomGrupeCompleted.
        ''' </summary>
        Public Sub Brisi_NomGrupeAsync(ByVal Firma As String, ByVal Sifra As String, ByVal userState As Object)
            If (Me.onBeginBrisi_NomGrupeDelegate Is Nothing) Then
                Me.onBeginBrisi_NomGrupeDelegate = AddressOf Me.OnBeginBrisi_NomGrupe
            End If
            If (Me.onEndBrisi_NomGrupeDelegate Is Nothing) Then
                Me.onEndBrisi_NomGrupeDelegate = AddressOf Me.OnEndBrisi_NomGrupe
            End If
            If (Me.onBrisi_NomGrupeCompletedDelegate Is Nothing) Then
                Me.onBrisi_NomGrupeCompletedDelegate = AddressOf Me.OnBrisi_NomGrupeCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginBrisi_NomGrupeDelegate, New Object() {Firma, Sifra}, Me.onEndBrisi_NomGrupeDelegate, Me.onBrisi_NomGrupeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Save with the same Firma, isNew and DataSet shape as Snimi_Stalna, returning one String
        ''' from the service.
        ''' </summary>
        Public Function Snimi_Sitni(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Snimi_Sitni
            Return MyBase.Channel.Snimi_Sitni(Firma, isNew, DSS)
        End Function
        
        ''' <summary>
        ''' Begin/End pair forwarding to the channel with no request wrapping.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimi_Sitni(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginSnimi_Sitni
            Return MyBase.Channel.BeginSnimi_Sitni(Firma, isNew, DSS, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimi_Sitni(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndSnimi_Sitni
            Return MyBase.Channel.EndSnimi_Sitni(result)
        End Function
        
        ''' <summary>
        ''' Unpacks slot 0 Firma, slot 1 isNew and slot 2 DSS from the array built in
        ''' Snimi_SitniAsync.
        ''' </summary>
        Private Function OnBeginSnimi_Sitni(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim isNew As Boolean = CType(inValues(1),Boolean)
            Dim DSS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Return Me.BeginSnimi_Sitni(Firma, isNew, DSS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the String reply as Results(0).
        ''' </summary>
        Private Function OnEndSnimi_Sitni(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndSnimi_Sitni(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Snimi_SitniCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnSnimi_SitniCompleted(ByVal state As Object)
            If (Not (Me.Snimi_SitniCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Snimi_SitniCompleted(Me, New Snimi_SitniCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; passes Nothing.
        ''' </summary>
        Public Sub Snimi_SitniAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet)
            Me.Snimi_SitniAsync(Firma, isNew, DSS, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based save; caches its delegates, then starts the call with {Firma, isNew, DSS}.
        ''' </summary>
        Public Sub Snimi_SitniAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginSnimi_SitniDelegate Is Nothing) Then
                Me.onBeginSnimi_SitniDelegate = AddressOf Me.OnBeginSnimi_Sitni
            End If
            If (Me.onEndSnimi_SitniDelegate Is Nothing) Then
                Me.onEndSnimi_SitniDelegate = AddressOf Me.OnEndSnimi_Sitni
            End If
            If (Me.onSnimi_SitniCompletedDelegate Is Nothing) Then
                Me.onSnimi_SitniCompletedDelegate = AddressOf Me.OnSnimi_SitniCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSnimi_SitniDelegate, New Object() {Firma, isNew, DSS}, Me.onEndSnimi_SitniDelegate, Me.onSnimi_SitniCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking delete keyed by Firma and Sifra, returning the service's String reply.
        ''' </summary>
        Public Function Brisi_Sitni(ByVal Firma As String, ByVal Sifra As String) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Brisi_Sitni
            Return MyBase.Channel.Brisi_Sitni(Firma, Sifra)
        End Function
        
        ''' <summary>
        ''' Begin/End pair forwarding to the channel; each Begin result goes to EndBrisi_Sitni once.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBrisi_Sitni(ByVal Firma As String, ByVal Sifra As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginBrisi_Sitni
            Return MyBase.Channel.BeginBrisi_Sitni(Firma, Sifra, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndBrisi_Sitni(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndBrisi_Sitni
            Return MyBase.Channel.EndBrisi_Sitni(result)
        End Function
        
        ''' <summary>
        ''' Slot 0 is Firma and slot 1 is Sifra, the order used when the array is packed for this
        ''' operation.
        ''' </summary>
        Private Function OnBeginBrisi_Sitni(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Sifra As String = CType(inValues(1),String)
            Return Me.BeginBrisi_Sitni(Firma, Sifra, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the String reply as Results(0).
        ''' </summary>
        Private Function OnEndBrisi_Sitni(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndBrisi_Sitni(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Brisi_SitniCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnBrisi_SitniCompleted(ByVal state As Object)
            If (Not (Me.Brisi_SitniCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Brisi_SitniCompleted(Me, New Brisi_SitniCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the three-argument Brisi_SitniAsync with Nothing as userState; the Overloads
        ''' keyword only affects name hiding and does not change what the call does.
        ''' </summary>
        Public Overloads Sub Brisi_SitniAsync(ByVal Firma As String, ByVal Sifra As String)
            Me.Brisi_SitniAsync(Firma, Sifra, Nothing)
        End Sub
        
    End Class
    
End Namespace
