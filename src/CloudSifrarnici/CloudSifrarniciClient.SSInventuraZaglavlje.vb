' Forwards calls for a group of remote service operations through a WCF ClientBase proxy, offering
' each operation in synchronous, Begin/End and event-based forms. The synchronous methods and the
' Begin/End pairs hand their arguments straight to the base class's Channel. The event-based Async
' methods go through ClientBase.InvokeAsync instead. The caller's arguments are packed into an
' Object array, and an OnBegin helper unpacks them by position and calls Begin. An OnEnd helper
' calls End and packs the return value, plus any ByRef value, into a new Object array. An
' OnCompleted helper wraps that array in typed event args and raises the matching Completed event.
Option Strict On
Option Explicit On


Namespace CloudSifrarnici
    
    Partial Public Class CloudSifrarniciClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici)
        Implements LineWin.CloudSifrarnici.ICloudSifrarnici
        
        ''' <summary>
        ''' Completion callback handed to InvokeAsync. Its state argument is the
        ''' InvokeAsyncCompletedEventArgs that ClientBase builds from the Object array returned by
        ''' the OnEnd step, or from the exception that step threw.
        ''' </summary>
        Private Sub OnSnimi_Politike_New_DTCompleted(ByVal state As Object)
            ' Reads the compiler-generated backing field of the event, so no event args are
            ' allocated when nothing has subscribed. RaiseEvent alone would also do nothing on
            ' Nothing.
            If (Not (Me.Snimi_Politike_New_DTCompletedEvent) Is Nothing) Then
                ' Option Strict On forces this explicit narrowing from Object. Any other state
                ' type would throw InvalidCastException here.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged. The typed args
                ' class decides how the Results array is read back, so it must agree with the
                ' packing order of the OnEnd step.
                RaiseEvent Snimi_Politike_New_DTCompleted(Me, New Snimi_Politike_New_DTCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload with no user state, so handlers cannot tell concurrent calls apart
        ''' through UserState.
        ''' </summary>
        Public Overloads Sub Snimi_Politike_New_DTAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet)
            Me.Snimi_Politike_New_DTAsync(FirmaID, isNew, DSS, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Event-based entry point. It returns at once, and the outcome, including any fault,
        ''' arrives only through the Completed event, not as an exception here.
        ''' </summary>
        Public Overloads Sub Snimi_Politike_New_DTAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal userState As Object)
            ' The three delegates are created once per client instance and stored in fields. Later
            ' calls reuse the same delegate objects instead of allocating new ones each time.
            If (Me.onBeginSnimi_Politike_New_DTDelegate Is Nothing) Then
                Me.onBeginSnimi_Politike_New_DTDelegate = AddressOf Me.OnBeginSnimi_Politike_New_DT
            End If
            If (Me.onEndSnimi_Politike_New_DTDelegate Is Nothing) Then
                Me.onEndSnimi_Politike_New_DTDelegate = AddressOf Me.OnEndSnimi_Politike_New_DT
            End If
            If (Me.onSnimi_Politike_New_DTCompletedDelegate Is Nothing) Then
                Me.onSnimi_Politike_New_DTCompletedDelegate = AddressOf Me.OnSnimi_Politike_New_DTCompleted
            End If
            ' The argument array order FirmaID, isNew, DSS is a positional contract with the
            ' OnBegin helper that reads it back by index. The userState travels separately and
            ' reappears as UserState in the event args.
            MyBase.InvokeAsync(Me.onBeginSnimi_Politike_New_DTDelegate, New Object() {FirmaID, isNew, DSS}, Me.onEndSnimi_Politike_New_DTDelegate, Me.onSnimi_Politike_New_DTCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Implements the contract member that takes the whole request message. The EditorBrowsable
        ''' attribute hides it from default IntelliSense, steering callers to the flattened overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Snimi_Politike_Izmjeni(ByVal request As LineWin.CloudSifrarnici.SifReq3) As LineWin.CloudSifrarnici.SifResp1 Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Snimi_Politike_Izmjeni
            Return MyBase.Channel.Snimi_Politike_Izmjeni(request)
        End Function
        
        ''' <summary>
        ''' Flattened convenience form. It builds the request message from three plain arguments and
        ''' unwraps the reply to its sMessage field, discarding any other fields of the response.
        ''' </summary>
        Public Function Snimi_Politike_Izmjeni(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet) As String
            Dim inValue As LineWin.CloudSifrarnici.SifReq3 = New LineWin.CloudSifrarnici.SifReq3()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.DSS = DSS
            ' The cast to the interface is needed because this class also has a public overload
            ' with different parameters. Through the interface, the call binds to the
            ' message-based implementation and then to the Channel.
            Dim retVal As LineWin.CloudSifrarnici.SifResp1 = CType(Me,LineWin.CloudSifrarnici.ICloudSifrarnici).Snimi_Politike_Izmjeni(inValue)
            ' A Nothing reply from the channel would raise NullReferenceException here, and no
            ' check guards against it.
            Return retVal.sMessage
        End Function
        
        ''' <summary>
        ''' Starts the message-based operation on the Channel. The returned IAsyncResult must later
        ''' be passed to the matching End call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimi_Politike_Izmjeni(ByVal request As LineWin.CloudSifrarnici.SifReq3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginSnimi_Politike_Izmjeni
            Return MyBase.Channel.BeginSnimi_Politike_Izmjeni(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flattened Begin form. It fills a request message the same way as the synchronous
        ''' overload, so both paths send identical messages for identical arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimi_Politike_Izmjeni(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudSifrarnici.SifReq3 = New LineWin.CloudSifrarnici.SifReq3()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.DSS = DSS
            ' Dispatches through the interface for the same overload reason as the synchronous
            ' form.
            Return CType(Me,LineWin.CloudSifrarnici.ICloudSifrarnici).BeginSnimi_Politike_Izmjeni(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Carries a prefixed name because a public EndSnimi_Politike_Izmjeni taking the same
        ''' IAsyncResult already exists. Visual Basic cannot overload members that differ only by
        ''' return type, so the interface member is implemented under another name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CloudSifrarnici_ICloudSifrarnici_EndSnimi_Politike_Izmjeni(ByVal result As System.IAsyncResult) As LineWin.CloudSifrarnici.SifResp1 Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndSnimi_Politike_Izmjeni
            Return MyBase.Channel.EndSnimi_Politike_Izmjeni(result)
        End Function
        
        ''' <summary>
        ''' Unwraps the response message to its sMessage string. This is the End counterpart of the
        ''' flattened Begin overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimi_Politike_Izmjeni(ByVal result As System.IAsyncResult) As String
            ' Going through the interface reaches the prefixed implementation above and so the
            ' Channel's End method.
            Dim retVal As LineWin.CloudSifrarnici.SifResp1 = CType(Me,LineWin.CloudSifrarnici.ICloudSifrarnici).EndSnimi_Politike_Izmjeni(result)
            Return retVal.sMessage
        End Function
        
        ''' <summary>
        ''' OnBegin step for the event-based path. Index 0 is FirmaID, 1 is isNew and 2 is DSS,
        ''' matching the array built in Snimi_Politike_IzmjeniAsync. A reordered array would
        ''' misassign values or throw at these conversions.
        ''' </summary>
        Private Function OnBeginSnimi_Politike_Izmjeni(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim isNew As Boolean = CType(inValues(1),Boolean)
            Dim DSS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Return Me.BeginSnimi_Politike_Izmjeni(FirmaID, isNew, DSS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' OnEnd step. It wraps the single string result in a one-element array, so Results(0)
        ''' holds the message when the Completed event fires.
        ''' </summary>
        Private Function OnEndSnimi_Politike_Izmjeni(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndSnimi_Politike_Izmjeni(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Snimi_Politike_IzmjeniCompleted with typed args built from the InvokeAsync state,
        ''' only when a handler is attached.
        ''' </summary>
        Private Sub OnSnimi_Politike_IzmjeniCompleted(ByVal state As Object)
            If (Not (Me.Snimi_Politike_IzmjeniCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Snimi_Politike_IzmjeniCompleted(Me, New Snimi_Politike_IzmjeniCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state that forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub Snimi_Politike_IzmjeniAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet)
            Me.Snimi_Politike_IzmjeniAsync(FirmaID, isNew, DSS, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Lazily binds the three step delegates, then hands everything to InvokeAsync. The result
        ''' is delivered only through the Snimi_Politike_IzmjeniCompleted event.
        ''' </summary>
        Public Overloads Sub Snimi_Politike_IzmjeniAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginSnimi_Politike_IzmjeniDelegate Is Nothing) Then
                Me.onBeginSnimi_Politike_IzmjeniDelegate = AddressOf Me.OnBeginSnimi_Politike_Izmjeni
            End If
            If (Me.onEndSnimi_Politike_IzmjeniDelegate Is Nothing) Then
                Me.onEndSnimi_Politike_IzmjeniDelegate = AddressOf Me.OnEndSnimi_Politike_Izmjeni
            End If
            If (Me.onSnimi_Politike_IzmjeniCompletedDelegate Is Nothing) Then
                Me.onSnimi_Politike_IzmjeniCompletedDelegate = AddressOf Me.OnSnimi_Politike_IzmjeniCompleted
            End If
            ' The array order FirmaID, isNew, DSS must match the indices read in
            ' OnBeginSnimi_Politike_Izmjeni.
            MyBase.InvokeAsync(Me.onBeginSnimi_Politike_IzmjeniDelegate, New Object() {FirmaID, isNew, DSS}, Me.onEndSnimi_Politike_IzmjeniDelegate, Me.onSnimi_Politike_IzmjeniCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous call returning a Long. Tip is a Short, so wider values must be narrowed by
        ''' the caller before the call.
        ''' </summary>
        Public Function Partneri_DajSljedeciBroj(ByVal FirmaID As String, ByVal Tip As Short) As Long Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Partneri_DajSljedeciBroj
            Return MyBase.Channel.Partneri_DajSljedeciBroj(FirmaID, Tip)
        End Function
        
        ''' <summary>
        ''' Begin half of the asynchronous pattern. FirmaID and Tip are passed straight to the
        ''' Channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPartneri_DajSljedeciBroj(ByVal FirmaID As String, ByVal Tip As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginPartneri_DajSljedeciBroj
            Return MyBase.Channel.BeginPartneri_DajSljedeciBroj(FirmaID, Tip, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call started by BeginPartneri_DajSljedeciBroj. Any service fault surfaces
        ''' here as an exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPartneri_DajSljedeciBroj(ByVal result As System.IAsyncResult) As Long Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndPartneri_DajSljedeciBroj
            Return MyBase.Channel.EndPartneri_DajSljedeciBroj(result)
        End Function
        
        ''' <summary>
        ''' Unpacks index 0 as FirmaID and index 1 as Tip.
        ''' </summary>
        Private Function OnBeginPartneri_DajSljedeciBroj(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' Succeeds because the Async overload stores a boxed Short at index 1. Option Strict
            ' On requires this explicit conversion from Object.
            Dim Tip As Short = CType(inValues(1),Short)
            Return Me.BeginPartneri_DajSljedeciBroj(FirmaID, Tip, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the Long result into a one-element array, which becomes Results(0) in the
        ''' completed event args.
        ''' </summary>
        Private Function OnEndPartneri_DajSljedeciBroj(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Long = Me.EndPartneri_DajSljedeciBroj(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Partneri_DajSljedeciBrojCompleted only when handlers exist, passing along Error
        ''' and Cancelled as reported by ClientBase.
        ''' </summary>
        Private Sub OnPartneri_DajSljedeciBrojCompleted(ByVal state As Object)
            If (Not (Me.Partneri_DajSljedeciBrojCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Partneri_DajSljedeciBrojCompleted(Me, New Partneri_DajSljedeciBrojCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that omits userState and passes Nothing.
        ''' </summary>
        Public Overloads Sub Partneri_DajSljedeciBrojAsync(ByVal FirmaID As String, ByVal Tip As Short)
            Me.Partneri_DajSljedeciBrojAsync(FirmaID, Tip, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Caches the OnBegin, OnEnd and Completed delegates on first use, then starts the call
        ''' through InvokeAsync.
        ''' </summary>
        Public Overloads Sub Partneri_DajSljedeciBrojAsync(ByVal FirmaID As String, ByVal Tip As Short, ByVal userState As Object)
            If (Me.onBeginPartneri_DajSljedeciBrojDelegate Is Nothing) Then
                Me.onBeginPartneri_DajSljedeciBrojDelegate = AddressOf Me.OnBeginPartneri_DajSljedeciBroj
            End If
            If (Me.onEndPartneri_DajSljedeciBrojDelegate Is Nothing) Then
                Me.onEndPartneri_DajSljedeciBrojDelegate = AddressOf Me.OnEndPartneri_DajSljedeciBroj
            End If
            If (Me.onPartneri_DajSljedeciBrojCompletedDelegate Is Nothing) Then
                Me.onPartneri_DajSljedeciBrojCompletedDelegate = AddressOf Me.OnPartneri_DajSljedeciBrojCompleted
            End If
            ' Two-element array {FirmaID, Tip}. Index 1 must stay a Short for the conversion in
            ' OnBeginPartneri_DajSljedeciBroj.
            MyBase.InvokeAsync(Me.onBeginPartneri_DajSljedeciBrojDelegate, New Object() {FirmaID, Tip}, Me.onEndPartneri_DajSljedeciBrojDelegate, Me.onPartneri_DajSljedeciBrojCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous call taking only FirmaID and returning an Integer from the Channel.
        ''' </summary>
        Public Function Stalna_DajSljedeciBroj(ByVal FirmaID As String) As Integer Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Stalna_DajSljedeciBroj
            Return MyBase.Channel.Stalna_DajSljedeciBroj(FirmaID)
        End Function
        
        ''' <summary>
        ''' Begin half for Stalna_DajSljedeciBroj. It must be paired with EndStalna_DajSljedeciBroj
        ''' on the same IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginStalna_DajSljedeciBroj(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginStalna_DajSljedeciBroj
            Return MyBase.Channel.BeginStalna_DajSljedeciBroj(FirmaID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndStalna_DajSljedeciBroj(ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndStalna_DajSljedeciBroj
            Return MyBase.Channel.EndStalna_DajSljedeciBroj(result)
        End Function
        
        ''' <summary>
        ''' The only input is FirmaID at index 0 of the array built in Stalna_DajSljedeciBrojAsync.
        ''' </summary>
        Private Function OnBeginStalna_DajSljedeciBroj(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginStalna_DajSljedeciBroj(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the Integer result as Results(0) for the Completed event.
        ''' </summary>
        Private Function OnEndStalna_DajSljedeciBroj(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Integer = Me.EndStalna_DajSljedeciBroj(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Stalna_DajSljedeciBrojCompleted with typed args, skipping all work when no
        ''' handler is attached.
        ''' </summary>
        Private Sub OnStalna_DajSljedeciBrojCompleted(ByVal state As Object)
            If (Not (Me.Stalna_DajSljedeciBrojCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Stalna_DajSljedeciBrojCompleted(Me, New Stalna_DajSljedeciBrojCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub Stalna_DajSljedeciBrojAsync(ByVal FirmaID As String)
            Me.Stalna_DajSljedeciBrojAsync(FirmaID, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate caching as the other Async methods. The cached fields belong to this
        ''' operation only.
        ''' </summary>
        Public Overloads Sub Stalna_DajSljedeciBrojAsync(ByVal FirmaID As String, ByVal userState As Object)
            If (Me.onBeginStalna_DajSljedeciBrojDelegate Is Nothing) Then
                Me.onBeginStalna_DajSljedeciBrojDelegate = AddressOf Me.OnBeginStalna_DajSljedeciBroj
            End If
            If (Me.onEndStalna_DajSljedeciBrojDelegate Is Nothing) Then
                Me.onEndStalna_DajSljedeciBrojDelegate = AddressOf Me.OnEndStalna_DajSljedeciBroj
            End If
            If (Me.onStalna_DajSljedeciBrojCompletedDelegate Is Nothing) Then
                Me.onStalna_DajSljedeciBrojCompletedDelegate = AddressOf Me.OnStalna_DajSljedeciBrojCompleted
            End If
            ' A one-element array holding only FirmaID.
            MyBase.InvokeAsync(Me.onBeginStalna_DajSljedeciBrojDelegate, New Object() {FirmaID}, Me.onEndStalna_DajSljedeciBrojDelegate, Me.onStalna_DajSljedeciBrojCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous call with FirmaID and Godina that returns a String straight from the
        ''' Channel.
        ''' </summary>
        Public Function SS_INV_DajMiSljedeciBrojDokumenta(ByVal FirmaID As String, ByVal Godina As Integer) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.SS_INV_DajMiSljedeciBrojDokumenta
            Return MyBase.Channel.SS_INV_DajMiSljedeciBrojDokumenta(FirmaID, Godina)
        End Function
        
        ''' <summary>
        ''' Begin half for SS_INV_DajMiSljedeciBrojDokumenta, forwarding both inputs unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSS_INV_DajMiSljedeciBrojDokumenta(ByVal FirmaID As String, ByVal Godina As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginSS_INV_DajMiSljedeciBrojDokumenta
            Return MyBase.Channel.BeginSS_INV_DajMiSljedeciBrojDokumenta(FirmaID, Godina, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSS_INV_DajMiSljedeciBrojDokumenta(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndSS_INV_DajMiSljedeciBrojDokumenta
            Return MyBase.Channel.EndSS_INV_DajMiSljedeciBrojDokumenta(result)
        End Function
        
        ''' <summary>
        ''' Reads index 0 as FirmaID and index 1 as an Integer Godina, matching the Async array
        ''' order.
        ''' </summary>
        Private Function OnBeginSS_INV_DajMiSljedeciBrojDokumenta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Godina As Integer = CType(inValues(1),Integer)
            Return Me.BeginSS_INV_DajMiSljedeciBrojDokumenta(FirmaID, Godina, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the returned String so that Results(0) holds it in the Completed event args.
        ''' </summary>
        Private Function OnEndSS_INV_DajMiSljedeciBrojDokumenta(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndSS_INV_DajMiSljedeciBrojDokumenta(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises SS_INV_DajMiSljedeciBrojDokumentaCompleted only when subscribed.
        ''' </summary>
        Private Sub OnSS_INV_DajMiSljedeciBrojDokumentaCompleted(ByVal state As Object)
            If (Not (Me.SS_INV_DajMiSljedeciBrojDokumentaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent SS_INV_DajMiSljedeciBrojDokumentaCompleted(Me, New SS_INV_DajMiSljedeciBrojDokumentaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub SS_INV_DajMiSljedeciBrojDokumentaAsync(ByVal FirmaID As String, ByVal Godina As Integer)
            Me.SS_INV_DajMiSljedeciBrojDokumentaAsync(FirmaID, Godina, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Lazily caches the step delegates, then queues the call with the two inputs and the
        ''' caller's userState.
        ''' </summary>
        Public Overloads Sub SS_INV_DajMiSljedeciBrojDokumentaAsync(ByVal FirmaID As String, ByVal Godina As Integer, ByVal userState As Object)
            If (Me.onBeginSS_INV_DajMiSljedeciBrojDokumentaDelegate Is Nothing) Then
                Me.onBeginSS_INV_DajMiSljedeciBrojDokumentaDelegate = AddressOf Me.OnBeginSS_INV_DajMiSljedeciBrojDokumenta
            End If
            If (Me.onEndSS_INV_DajMiSljedeciBrojDokumentaDelegate Is Nothing) Then
                Me.onEndSS_INV_DajMiSljedeciBrojDokumentaDelegate = AddressOf Me.OnEndSS_INV_DajMiSljedeciBrojDokumenta
            End If
            If (Me.onSS_INV_DajMiSljedeciBrojDokumentaCompletedDelegate Is Nothing) Then
                Me.onSS_INV_DajMiSljedeciBrojDokumentaCompletedDelegate = AddressOf Me.OnSS_INV_DajMiSljedeciBrojDokumentaCompleted
            End If
            ' The array {FirmaID, Godina} must keep Godina at index 1 for the Integer conversion
            ' in the OnBegin step.
            MyBase.InvokeAsync(Me.onBeginSS_INV_DajMiSljedeciBrojDokumentaDelegate, New Object() {FirmaID, Godina}, Me.onEndSS_INV_DajMiSljedeciBrojDokumentaDelegate, Me.onSS_INV_DajMiSljedeciBrojDokumentaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns an Integer and also writes sMessage back through ByRef. The caller sees whatever
        ''' value the Channel assigns to it.
        ''' </summary>
        Public Function SS_INV_DaLiInventuraSaOvimBrojemVecPostoji(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Dok As String, ByVal Godina As Integer, ByRef sMessage As String) As Integer Implements LineWin.CloudSifrarnici.ICloudSifrarnici.SS_INV_DaLiInventuraSaOvimBrojemVecPostoji
            Return MyBase.Channel.SS_INV_DaLiInventuraSaOvimBrojemVecPostoji(FirmaID, ZagID, Dok, Godina, sMessage)
        End Function
        
        ''' <summary>
        ''' In the Begin/End pattern the ByRef sMessage given here is only sent. The value coming
        ''' back is obtained from EndSS_INV_DaLiInventuraSaOvimBrojemVecPostoji.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSS_INV_DaLiInventuraSaOvimBrojemVecPostoji(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Dok As String, ByVal Godina As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginSS_INV_DaLiInventuraSaOvimBrojemVecPostoji
            Return MyBase.Channel.BeginSS_INV_DaLiInventuraSaOvimBrojemVecPostoji(FirmaID, ZagID, Dok, Godina, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The ByRef sMessage comes before result, so the returned text is read from this call, not
        ''' from the Begin call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSS_INV_DaLiInventuraSaOvimBrojemVecPostoji(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndSS_INV_DaLiInventuraSaOvimBrojemVecPostoji
            Return MyBase.Channel.EndSS_INV_DaLiInventuraSaOvimBrojemVecPostoji(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks five inputs at indices 0 to 4. Index 4 is the outgoing sMessage from the Async
        ''' array.
        ''' </summary>
        Private Function OnBeginSS_INV_DaLiInventuraSaOvimBrojemVecPostoji(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Dok As String = CType(inValues(2),String)
            Dim Godina As Integer = CType(inValues(3),Integer)
            ' Because this sMessage is a local variable, anything Begin writes back to it is
            ' dropped when this function returns.
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginSS_INV_DaLiInventuraSaOvimBrojemVecPostoji(FirmaID, ZagID, Dok, Godina, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' OnEnd step that must collect both the returned Integer and the ByRef message.
        ''' </summary>
        Private Function OnEndSS_INV_DaLiInventuraSaOvimBrojemVecPostoji(ByVal result As System.IAsyncResult) As Object()
            ' Gives the ByRef argument a starting value of Nothing, the default for String, before
            ' End overwrites it.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As Integer = Me.EndSS_INV_DaLiInventuraSaOvimBrojemVecPostoji(sMessage, result)
            ' The out value goes first and the return value last: Results(0) is sMessage and
            ' Results(1) is the Integer. Swapping them would break whatever reads these positions.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises SS_INV_DaLiInventuraSaOvimBrojemVecPostojiCompleted carrying the two-element
        ''' Results array.
        ''' </summary>
        Private Sub OnSS_INV_DaLiInventuraSaOvimBrojemVecPostojiCompleted(ByVal state As Object)
            If (Not (Me.SS_INV_DaLiInventuraSaOvimBrojemVecPostojiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent SS_INV_DaLiInventuraSaOvimBrojemVecPostojiCompleted(Me, New SS_INV_DaLiInventuraSaOvimBrojemVecPostojiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState. Here sMessage is taken ByVal and only sent as input.
        ''' </summary>
        Public Overloads Sub SS_INV_DaLiInventuraSaOvimBrojemVecPostojiAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Dok As String, ByVal Godina As Integer, ByVal sMessage As String)
            Me.SS_INV_DaLiInventuraSaOvimBrojemVecPostojiAsync(FirmaID, ZagID, Dok, Godina, sMessage, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Caches the three step delegates, then passes the five inputs as one positional array.
        ''' </summary>
        Public Overloads Sub SS_INV_DaLiInventuraSaOvimBrojemVecPostojiAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Dok As String, ByVal Godina As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginSS_INV_DaLiInventuraSaOvimBrojemVecPostojiDelegate Is Nothing) Then
                Me.onBeginSS_INV_DaLiInventuraSaOvimBrojemVecPostojiDelegate = AddressOf Me.OnBeginSS_INV_DaLiInventuraSaOvimBrojemVecPostoji
            End If
            If (Me.onEndSS_INV_DaLiInventuraSaOvimBrojemVecPostojiDelegate Is Nothing) Then
                Me.onEndSS_INV_DaLiInventuraSaOvimBrojemVecPostojiDelegate = AddressOf Me.OnEndSS_INV_DaLiInventuraSaOvimBrojemVecPostoji
            End If
            If (Me.onSS_INV_DaLiInventuraSaOvimBrojemVecPostojiCompletedDelegate Is Nothing) Then
                Me.onSS_INV_DaLiInventuraSaOvimBrojemVecPostojiCompletedDelegate = AddressOf Me.OnSS_INV_DaLiInventuraSaOvimBrojemVecPostojiCompleted
            End If
            ' The order FirmaID, ZagID, Dok, Godina, sMessage maps to indices 0 through 4 in the
            ' OnBegin step. Inserting a parameter requires changing both places.
            MyBase.InvokeAsync(Me.onBeginSS_INV_DaLiInventuraSaOvimBrojemVecPostojiDelegate, New Object() {FirmaID, ZagID, Dok, Godina, sMessage}, Me.onEndSS_INV_DaLiInventuraSaOvimBrojemVecPostojiDelegate, Me.onSS_INV_DaLiInventuraSaOvimBrojemVecPostojiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike the operation above, sMessage here is ByVal, so nothing is written back to the
        ''' caller. The only result is the Integer return.
        ''' </summary>
        Public Function SS_INV_SaveZag(ByVal FirmaID As String, ByVal ZagID_Minus1New As Integer, ByVal Dok As String, ByVal DatDok As Date, ByVal Napomena As String, ByVal sMessage As String) As Integer Implements LineWin.CloudSifrarnici.ICloudSifrarnici.SS_INV_SaveZag
            Return MyBase.Channel.SS_INV_SaveZag(FirmaID, ZagID_Minus1New, Dok, DatDok, Napomena, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half for SS_INV_SaveZag, forwarding all six inputs to the Channel in declaration
        ''' order.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSS_INV_SaveZag(ByVal FirmaID As String, ByVal ZagID_Minus1New As Integer, ByVal Dok As String, ByVal DatDok As Date, ByVal Napomena As String, ByVal sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginSS_INV_SaveZag
            Return MyBase.Channel.BeginSS_INV_SaveZag(FirmaID, ZagID_Minus1New, Dok, DatDok, Napomena, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Integer produced by the Channel for the call started by BeginSS_INV_SaveZag.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSS_INV_SaveZag(ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndSS_INV_SaveZag
            Return MyBase.Channel.EndSS_INV_SaveZag(result)
        End Function
        
        ''' <summary>
        ''' Unpacks six values. DatDok at index 3 must be a boxed Date, or the conversion fails.
        ''' </summary>
        Private Function OnBeginSS_INV_SaveZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID_Minus1New As Integer = CType(inValues(1),Integer)
            Dim Dok As String = CType(inValues(2),String)
            Dim DatDok As Date = CType(inValues(3),Date)
            Dim Napomena As String = CType(inValues(4),String)
            ' Index 5 holds the outgoing sMessage. It is passed to Begin as a plain input.
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginSS_INV_SaveZag(FirmaID, ZagID_Minus1New, Dok, DatDok, Napomena, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the Integer return as Results(0), with no out values added.
        ''' </summary>
        Private Function OnEndSS_INV_SaveZag(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Integer = Me.EndSS_INV_SaveZag(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises SS_INV_SaveZagCompleted only when at least one handler is attached.
        ''' </summary>
        Private Sub OnSS_INV_SaveZagCompleted(ByVal state As Object)
            If (Not (Me.SS_INV_SaveZagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent SS_INV_SaveZagCompleted(Me, New SS_INV_SaveZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub SS_INV_SaveZagAsync(ByVal FirmaID As String, ByVal ZagID_Minus1New As Integer, ByVal Dok As String, ByVal DatDok As Date, ByVal Napomena As String, ByVal sMessage As String)
            Me.SS_INV_SaveZagAsync(FirmaID, ZagID_Minus1New, Dok, DatDok, Napomena, sMessage, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Lazily binds the delegates, then starts the six-argument call through InvokeAsync.
        ''' </summary>
        Public Overloads Sub SS_INV_SaveZagAsync(ByVal FirmaID As String, ByVal ZagID_Minus1New As Integer, ByVal Dok As String, ByVal DatDok As Date, ByVal Napomena As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginSS_INV_SaveZagDelegate Is Nothing) Then
                Me.onBeginSS_INV_SaveZagDelegate = AddressOf Me.OnBeginSS_INV_SaveZag
            End If
            If (Me.onEndSS_INV_SaveZagDelegate Is Nothing) Then
                Me.onEndSS_INV_SaveZagDelegate = AddressOf Me.OnEndSS_INV_SaveZag
            End If
            If (Me.onSS_INV_SaveZagCompletedDelegate Is Nothing) Then
                Me.onSS_INV_SaveZagCompletedDelegate = AddressOf Me.OnSS_INV_SaveZagCompleted
            End If
            ' The array order must stay FirmaID, ZagID_Minus1New, Dok, DatDok, Napomena, sMessage
            ' to match the indices in OnBeginSS_INV_SaveZag.
            MyBase.InvokeAsync(Me.onBeginSS_INV_SaveZagDelegate, New Object() {FirmaID, ZagID_Minus1New, Dok, DatDok, Napomena, sMessage}, Me.onEndSS_INV_SaveZagDelegate, Me.onSS_INV_SaveZagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Has no return value. Its only output is the ByRef sMessage the Channel fills in.
        ''' </summary>
        Public Sub SS_INV_KreirajSveStavkeZaInventuru(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Datum As Date, ByRef sMessage As String) Implements LineWin.CloudSifrarnici.ICloudSifrarnici.SS_INV_KreirajSveStavkeZaInventuru
            MyBase.Channel.SS_INV_KreirajSveStavkeZaInventuru(FirmaID, ZagID, Datum, sMessage)
        End Sub
        
        ''' <summary>
        ''' Only sends sMessage. The text coming back is obtained through
        ''' EndSS_INV_KreirajSveStavkeZaInventuru.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSS_INV_KreirajSveStavkeZaInventuru(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Datum As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginSS_INV_KreirajSveStavkeZaInventuru
            Return MyBase.Channel.BeginSS_INV_KreirajSveStavkeZaInventuru(FirmaID, ZagID, Datum, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Writes the returned message into the caller's ByRef variable, then completes the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndSS_INV_KreirajSveStavkeZaInventuru(ByRef sMessage As String, ByVal result As System.IAsyncResult) Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndSS_INV_KreirajSveStavkeZaInventuru
            MyBase.Channel.EndSS_INV_KreirajSveStavkeZaInventuru(sMessage, result)
        End Sub
        
        ''' <summary>
        ''' Unpacks FirmaID, ZagID, Datum and sMessage at indices 0 to 3. Datum at index 2 must be a
        ''' boxed Date.
        ''' </summary>
        Private Function OnBeginSS_INV_KreirajSveStavkeZaInventuru(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Datum As Date = CType(inValues(2),Date)
            Dim sMessage As String = CType(inValues(3),String)
            ' Any value Begin writes to the local sMessage is not returned to the caller.
            Return Me.BeginSS_INV_KreirajSveStavkeZaInventuru(FirmaID, ZagID, Datum, sMessage, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
