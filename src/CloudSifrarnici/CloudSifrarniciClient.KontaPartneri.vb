' Gives callers of the ICloudSifrarnici service a WCF client for save and delete operations,
' offered as blocking calls on MyBase.Channel, as Begin/End pairs, and as event-based methods
' ending in Async. An Async method packs its arguments into an Object array and hands three
' delegates to ClientBase.InvokeAsync. InvokeAsync runs them in a fixed order: the OnBegin
' function unpacks the array and starts the Begin call, the OnEnd function calls End and packs the
' results into a new array, and the On...Completed sub raises the matching Completed event. The
' delegate fields are per-instance state, each built on first use and reused after that.
' Snimi_OPIS and Snimi_Grad exchange SifReq3/SifResp3 message objects, with extra overloads that
' build the request from loose arguments and split the response into ByRef outputs plus an Integer
' return value.
Option Strict On
Option Explicit On


Namespace CloudSifrarnici
    
    Partial Public Class CloudSifrarniciClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici)
        Implements LineWin.CloudSifrarnici.ICloudSifrarnici
        
        ''' <summary>
        ''' InvokeAsync calls this with the array built in Brisi_ObrJedAsync, so the indexes here
        ''' must match that packing order: Firma at 0, ObrJed at 1. With Option Strict On, each
        ''' Object element needs an explicit CType back to its parameter type.
        ''' </summary>
        Private Function OnBeginBrisi_ObrJed(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ObrJed As String = CType(inValues(1),String)
            ' The callback and asyncState come from InvokeAsync, so when the channel operation
            ' finishes, control goes back into ClientBase. ClientBase then calls
            ' OnEndBrisi_ObrJed.
            Return Me.BeginBrisi_ObrJed(Firma, ObrJed, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' InvokeAsync runs this after the Begin operation completes. The single String reply is
        ''' wrapped in a one-element array, which later shows up as e.Results. If End throws,
        ''' InvokeAsync catches the exception and reports it through e.Error instead of letting it
        ''' escape.
        ''' </summary>
        Private Function OnEndBrisi_ObrJed(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndBrisi_ObrJed(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' ClientBase posts this completion through the synchronization context captured when
        ''' InvokeAsync was called. In a UI application, the Completed event therefore fires on the
        ''' thread that started the call.
        ''' </summary>
        Private Sub OnBrisi_ObrJedCompleted(ByVal state As Object)
            ' Brisi_ObrJedCompletedEvent is the hidden delegate field VB keeps behind the
            ' Brisi_ObrJedCompleted event. When no handler is attached it is Nothing, so no args
            ' object is built and the reply is discarded.
            If (Not (Me.Brisi_ObrJedCompletedEvent) Is Nothing) Then
                ' ClientBase hands the completion callback its own InvokeAsyncCompletedEventArgs
                ' as state. The cast just recovers that type.
                Dim e As System.ServiceModel.ClientBase(Of ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged into the typed
                ' args, and the client itself is passed as sender.
                RaiseEvent Brisi_ObrJedCompleted(Me, New Brisi_ObrJedCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState. Use the other overload when several calls are in flight and
        ''' the handler must tell their completions apart.
        ''' </summary>
        Public Overloads Sub Brisi_ObrJedAsync(ByVal Firma As String, ByVal ObrJed As String)
            Me.Brisi_ObrJedAsync(Firma, ObrJed, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each of the three delegate fields is assigned only while it is still Nothing. After the
        ''' first call on this instance, every later call reuses the same begin, end and completion
        ''' delegates.
        ''' </summary>
        Public Overloads Sub Brisi_ObrJedAsync(ByVal Firma As String, ByVal ObrJed As String, ByVal userState As Object)
            If (Me.onBeginBrisi_ObrJedDelegate Is Nothing) Then
                Me.onBeginBrisi_ObrJedDelegate = AddressOf Me.OnBeginBrisi_ObrJed
            End If
            If (Me.onEndBrisi_ObrJedDelegate Is Nothing) Then
                Me.onEndBrisi_ObrJedDelegate = AddressOf Me.OnEndBrisi_ObrJed
            End If
            If (Me.onBrisi_ObrJedCompletedDelegate Is Nothing) Then
                Me.onBrisi_ObrJedCompletedDelegate = AddressOf Me.OnBrisi_ObrJedCompleted
            End If
            ' The argument array order {Firma, ObrJed} is the contract with OnBeginBrisi_ObrJed.
            ' This sub returns immediately, and the outcome, including any failure, arrives only
            ' through the Brisi_ObrJedCompleted event.
            MyBase.InvokeAsync(Me.onBeginBrisi_ObrJedDelegate, New Object() {Firma, ObrJed}, Me.onEndBrisi_ObrJedDelegate, Me.onBrisi_ObrJedCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks the calling thread until the service answers. The String reply is returned
        ''' unchanged, and communication or fault exceptions from the channel surface directly to
        ''' the caller.
        ''' </summary>
        Public Function ObrJed_DodijeliPartnere(ByVal FirmaID As String, ByVal ObrJed As String, ByVal DSPart As System.Data.DataSet) As String Implements ICloudSifrarnici.ObrJed_DodijeliPartnere
            Return MyBase.Channel.ObrJed_DodijeliPartnere(FirmaID, ObrJed, DSPart)
        End Function
        
        ''' <summary>
        ''' Starts the operation in the IAsyncResult pattern. EditorBrowsableState.Advanced hides it
        ''' from editor completion lists by default. The returned IAsyncResult must later be passed
        ''' to EndObrJed_DodijeliPartnere to obtain the String reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginObrJed_DodijeliPartnere(ByVal FirmaID As String, ByVal ObrJed As String, ByVal DSPart As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudSifrarnici.BeginObrJed_DodijeliPartnere
            Return MyBase.Channel.BeginObrJed_DodijeliPartnere(FirmaID, ObrJed, DSPart, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if the operation is still running and returns the reply. An error from the remote
        ''' call is thrown here rather than from the Begin call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndObrJed_DodijeliPartnere(ByVal result As System.IAsyncResult) As String Implements ICloudSifrarnici.EndObrJed_DodijeliPartnere
            Return MyBase.Channel.EndObrJed_DodijeliPartnere(result)
        End Function
        
        ''' <summary>
        ''' Reads the three values in the order ObrJed_DodijeliPartnereAsync packed them: FirmaID at
        ''' 0, ObrJed at 1, and the DataSet at 2.
        ''' </summary>
        Private Function OnBeginObrJed_DodijeliPartnere(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ObrJed As String = CType(inValues(1),String)
            Dim DSPart As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Return Me.BeginObrJed_DodijeliPartnere(FirmaID, ObrJed, DSPart, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the single String reply so that e.Results(0) holds it when the Completed event
        ''' fires.
        ''' </summary>
        Private Function OnEndObrJed_DodijeliPartnere(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndObrJed_DodijeliPartnere(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Same completion path as for Brisi_ObrJed. If ObrJed_DodijeliPartnereCompleted has no
        ''' handlers, the reply and any error are silently dropped.
        ''' </summary>
        Private Sub OnObrJed_DodijeliPartnereCompleted(ByVal state As Object)
            If (Not (Me.ObrJed_DodijeliPartnereCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent ObrJed_DodijeliPartnereCompleted(Me, New ObrJed_DodijeliPartnereCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload with no user state; it forwards Nothing for userState.
        ''' </summary>
        Public Overloads Sub ObrJed_DodijeliPartnereAsync(ByVal FirmaID As String, ByVal ObrJed As String, ByVal DSPart As System.Data.DataSet)
            Me.ObrJed_DodijeliPartnereAsync(FirmaID, ObrJed, DSPart, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily builds and caches the begin, end and completion delegates for this operation,
        ''' then queues the call. It does not wait for the reply.
        ''' </summary>
        Public Overloads Sub ObrJed_DodijeliPartnereAsync(ByVal FirmaID As String, ByVal ObrJed As String, ByVal DSPart As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginObrJed_DodijeliPartnereDelegate Is Nothing) Then
                Me.onBeginObrJed_DodijeliPartnereDelegate = AddressOf Me.OnBeginObrJed_DodijeliPartnere
            End If
            If (Me.onEndObrJed_DodijeliPartnereDelegate Is Nothing) Then
                Me.onEndObrJed_DodijeliPartnereDelegate = AddressOf Me.OnEndObrJed_DodijeliPartnere
            End If
            If (Me.onObrJed_DodijeliPartnereCompletedDelegate Is Nothing) Then
                Me.onObrJed_DodijeliPartnereCompletedDelegate = AddressOf Me.OnObrJed_DodijeliPartnereCompleted
            End If
            ' The array {FirmaID, ObrJed, DSPart} must keep this order for
            ' OnBeginObrJed_DodijeliPartnere to read it back correctly.
            MyBase.InvokeAsync(Me.onBeginObrJed_DodijeliPartnereDelegate, New Object() {FirmaID, ObrJed, DSPart}, Me.onEndObrJed_DodijeliPartnereDelegate, Me.onObrJed_DodijeliPartnereCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' isNew and the DataSet are forwarded unchanged. What isNew changes is decided by the
        ''' service, not here.
        ''' </summary>
        Public Function Snimi_Konta(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet) As String Implements ICloudSifrarnici.Snimi_Konta
            Return MyBase.Channel.Snimi_Konta(Firma, isNew, DSS)
        End Function
        
        ''' <summary>
        ''' Begin half of the Snimi_Konta pair. Call EndSnimi_Konta with the returned IAsyncResult
        ''' to get the String reply or the exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimi_Konta(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudSifrarnici.BeginSnimi_Konta
            Return MyBase.Channel.BeginSnimi_Konta(Firma, isNew, DSS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginSnimi_Konta call, blocking if it has not finished yet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimi_Konta(ByVal result As System.IAsyncResult) As String Implements ICloudSifrarnici.EndSnimi_Konta
            Return MyBase.Channel.EndSnimi_Konta(result)
        End Function
        
        ''' <summary>
        ''' isNew travels boxed inside the Object array. The CType at index 1 unboxes it back to
        ''' Boolean, so the packing order in Snimi_KontaAsync must keep the Boolean in that slot.
        ''' </summary>
        Private Function OnBeginSnimi_Konta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim isNew As Boolean = CType(inValues(1),Boolean)
            Dim DSS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Return Me.BeginSnimi_Konta(Firma, isNew, DSS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Produces a one-element result array holding the String reply.
        ''' </summary>
        Private Function OnEndSnimi_Konta(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndSnimi_Konta(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Snimi_KontaCompleted with the results, only when at least one handler is
        ''' attached.
        ''' </summary>
        Private Sub OnSnimi_KontaCompleted(ByVal state As Object)
            If (Not (Me.Snimi_KontaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Snimi_KontaCompleted(Me, New Snimi_KontaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts Snimi_Konta without a user state token.
        ''' </summary>
        Public Overloads Sub Snimi_KontaAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet)
            Me.Snimi_KontaAsync(Firma, isNew, DSS, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reuses the cached delegates for Snimi_Konta once they exist, so repeated saves allocate
        ''' no new delegates.
        ''' </summary>
        Public Overloads Sub Snimi_KontaAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginSnimi_KontaDelegate Is Nothing) Then
                Me.onBeginSnimi_KontaDelegate = AddressOf Me.OnBeginSnimi_Konta
            End If
            If (Me.onEndSnimi_KontaDelegate Is Nothing) Then
                Me.onEndSnimi_KontaDelegate = AddressOf Me.OnEndSnimi_Konta
            End If
            If (Me.onSnimi_KontaCompletedDelegate Is Nothing) Then
                Me.onSnimi_KontaCompletedDelegate = AddressOf Me.OnSnimi_KontaCompleted
            End If
            ' Packs {Firma, isNew, DSS}. Index 1 is a boxed Boolean that OnBeginSnimi_Konta
            ' converts back.
            MyBase.InvokeAsync(Me.onBeginSnimi_KontaDelegate, New Object() {Firma, isNew, DSS}, Me.onEndSnimi_KontaDelegate, Me.onSnimi_KontaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking delete call. Both arguments are passed as given, and the String reply comes
        ''' straight from the service.
        ''' </summary>
        Public Function Brisi_Konta(ByVal Firma As String, ByVal Konto As String) As String Implements ICloudSifrarnici.Brisi_Konta
            Return MyBase.Channel.Brisi_Konta(Firma, Konto)
        End Function
        
        ''' <summary>
        ''' Begin half of the Brisi_Konta pair, hidden as an advanced member. Pair it with
        ''' EndBrisi_Konta.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBrisi_Konta(ByVal Firma As String, ByVal Konto As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudSifrarnici.BeginBrisi_Konta
            Return MyBase.Channel.BeginBrisi_Konta(Firma, Konto, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the String reply of a BeginBrisi_Konta call and rethrows any failure from it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndBrisi_Konta(ByVal result As System.IAsyncResult) As String Implements ICloudSifrarnici.EndBrisi_Konta
            Return MyBase.Channel.EndBrisi_Konta(result)
        End Function
        
        ''' <summary>
        ''' Unpacks Firma from index 0 and Konto from index 1, matching Brisi_KontaAsync.
        ''' </summary>
        Private Function OnBeginBrisi_Konta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Konto As String = CType(inValues(1),String)
            Return Me.BeginBrisi_Konta(Firma, Konto, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the String reply for e.Results.
        ''' </summary>
        Private Function OnEndBrisi_Konta(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndBrisi_Konta(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Forwards the completed Brisi_Konta result to subscribers of Brisi_KontaCompleted, if
        ''' any.
        ''' </summary>
        Private Sub OnBrisi_KontaCompleted(ByVal state As Object)
            If (Not (Me.Brisi_KontaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Brisi_KontaCompleted(Me, New Brisi_KontaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts Brisi_Konta with userState Nothing.
        ''' </summary>
        Public Overloads Sub Brisi_KontaAsync(ByVal Firma As String, ByVal Konto As String)
            Me.Brisi_KontaAsync(Firma, Konto, Nothing)
        End Sub
        
        ''' <summary>
        ''' Fills any missing delegate fields for Brisi_Konta before queuing the call through
        ''' InvokeAsync.
        ''' </summary>
        Public Overloads Sub Brisi_KontaAsync(ByVal Firma As String, ByVal Konto As String, ByVal userState As Object)
            If (Me.onBeginBrisi_KontaDelegate Is Nothing) Then
                Me.onBeginBrisi_KontaDelegate = AddressOf Me.OnBeginBrisi_Konta
            End If
            If (Me.onEndBrisi_KontaDelegate Is Nothing) Then
                Me.onEndBrisi_KontaDelegate = AddressOf Me.OnEndBrisi_Konta
            End If
            If (Me.onBrisi_KontaCompletedDelegate Is Nothing) Then
                Me.onBrisi_KontaCompletedDelegate = AddressOf Me.OnBrisi_KontaCompleted
            End If
            ' Packs {Firma, Konto} in the order OnBeginBrisi_Konta expects.
            MyBase.InvokeAsync(Me.onBeginBrisi_KontaDelegate, New Object() {Firma, Konto}, Me.onEndBrisi_KontaDelegate, Me.onBrisi_KontaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Deletes by an Integer ID rather than a String key. The String reply is returned
        ''' unchanged.
        ''' </summary>
        Public Function Brisi_OPIS(ByVal Firma As String, ByVal ID As Integer) As String Implements ICloudSifrarnici.Brisi_OPIS
            Return MyBase.Channel.Brisi_OPIS(Firma, ID)
        End Function
        
        ''' <summary>
        ''' Begin half of the Brisi_OPIS pair. The Integer ID is passed straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBrisi_OPIS(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudSifrarnici.BeginBrisi_OPIS
            Return MyBase.Channel.BeginBrisi_OPIS(Firma, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends a BeginBrisi_OPIS call and returns its String reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndBrisi_OPIS(ByVal result As System.IAsyncResult) As String Implements ICloudSifrarnici.EndBrisi_OPIS
            Return MyBase.Channel.EndBrisi_OPIS(result)
        End Function
        
        ''' <summary>
        ''' Reads Firma from index 0 and the boxed Integer ID from index 1.
        ''' </summary>
        Private Function OnBeginBrisi_OPIS(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            ' CType unboxes the Integer that Brisi_OPISAsync placed in the array. A value of
            ' another type in that slot would fail conversion here, inside InvokeAsync, and be
            ' reported through e.Error.
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginBrisi_OPIS(Firma, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the String reply for the Brisi_OPISCompleted event.
        ''' </summary>
        Private Function OnEndBrisi_OPIS(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndBrisi_OPIS(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Brisi_OPISCompleted only when someone is subscribed.
        ''' </summary>
        Private Sub OnBrisi_OPISCompleted(ByVal state As Object)
            If (Not (Me.Brisi_OPISCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Brisi_OPISCompleted(Me, New Brisi_OPISCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts Brisi_OPIS with no user state.
        ''' </summary>
        Public Overloads Sub Brisi_OPISAsync(ByVal Firma As String, ByVal ID As Integer)
            Me.Brisi_OPISAsync(Firma, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three Brisi_OPIS delegates on first use, the same way as the other Async
        ''' methods.
        ''' </summary>
        Public Overloads Sub Brisi_OPISAsync(ByVal Firma As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginBrisi_OPISDelegate Is Nothing) Then
                Me.onBeginBrisi_OPISDelegate = AddressOf Me.OnBeginBrisi_OPIS
            End If
            If (Me.onEndBrisi_OPISDelegate Is Nothing) Then
                Me.onEndBrisi_OPISDelegate = AddressOf Me.OnEndBrisi_OPIS
            End If
            If (Me.onBrisi_OPISCompletedDelegate Is Nothing) Then
                Me.onBrisi_OPISCompletedDelegate = AddressOf Me.OnBrisi_OPISCompleted
            End If
            ' The array {Firma, ID} boxes the Integer ID at index 1.
            MyBase.InvokeAsync(Me.onBeginBrisi_OPISDelegate, New Object() {Firma, ID}, Me.onEndBrisi_OPISDelegate, Me.onBrisi_OPISCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-object form that implements the contract member. The whole SifReq3 goes in and
        ''' the whole SifResp3 comes back. It is hidden as advanced because the overload below
        ''' offers the same call with loose arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function Snimi_OPIS(ByVal request As LineWin.CloudSifrarnici.SifReq3) As LineWin.CloudSifrarnici.SifResp3 Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Snimi_OPIS
            Return MyBase.Channel.Snimi_OPIS(request)
        End Function
        
        ''' <summary>
        ''' Builds a SifReq3 from the three inputs and sends it. It then splits the SifResp3:
        ''' sMessage and tmpID go out through ByRef, and newID becomes the return value. For
        ''' example, a reply with newID 42 and tmpID 7 returns 42 and sets the caller's tmpID to 7.
        ''' </summary>
        Public Overloads Function Snimi_OPIS(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByRef sMessage As String, ByRef tmpID As Integer) As Integer
            Dim inValue As LineWin.CloudSifrarnici.SifReq3 = New LineWin.CloudSifrarnici.SifReq3()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.DSS = DSS
            ' The cast to the interface makes the call go through the member that implements
            ' ICloudSifrarnici.Snimi_OPIS, which takes the request object and reaches the channel.
            Dim retVal As LineWin.CloudSifrarnici.SifResp3 = CType(Me,LineWin.CloudSifrarnici.ICloudSifrarnici).Snimi_OPIS(inValue)
            ' Both ByRef outputs are overwritten from the reply. Whatever the caller's variables
            ' held before the call is lost.
            sMessage = retVal.sMessage
            tmpID = retVal.tmpID
            Return retVal.newID
        End Function
        
        ''' <summary>
        ''' Begin half of the message-object form. The matching end call is EndSnimi_OPIS(result),
        ''' which returns the whole SifResp3.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function BeginSnimi_OPIS(ByVal request As LineWin.CloudSifrarnici.SifReq3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginSnimi_OPIS
            Return MyBase.Channel.BeginSnimi_OPIS(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same SifReq3 as the blocking overload and starts the call through the
        ''' interface. Only the request is flattened here; the reply still has to be collected with
        ''' an EndSnimi_OPIS overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function BeginSnimi_OPIS(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudSifrarnici.SifReq3 = New LineWin.CloudSifrarnici.SifReq3()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.DSS = DSS
            Return CType(Me,LineWin.CloudSifrarnici.ICloudSifrarnici).BeginSnimi_OPIS(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the raw SifResp3 from the channel. Callers wanting the split outputs use the
        ''' overload with ByRef parameters.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function EndSnimi_OPIS(ByVal result As System.IAsyncResult) As LineWin.CloudSifrarnici.SifResp3 Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndSnimi_OPIS
            Return MyBase.Channel.EndSnimi_OPIS(result)
        End Function
        
        ''' <summary>
        ''' Ends the call and splits the SifResp3 the same way as the blocking overload: sMessage
        ''' and tmpID through ByRef, newID as the return value.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function EndSnimi_OPIS(ByVal result As System.IAsyncResult, ByRef sMessage As String, ByRef tmpID As Integer) As Integer
            Dim retVal As LineWin.CloudSifrarnici.SifResp3 = CType(Me,LineWin.CloudSifrarnici.ICloudSifrarnici).EndSnimi_OPIS(result)
            sMessage = retVal.sMessage
            tmpID = retVal.tmpID
            Return retVal.newID
        End Function
        
        ''' <summary>
        ''' Reads FirmaID, the boxed isNew and the DataSet in packing order, then starts the call
        ''' through the flattened Begin overload so the request object is built in one place.
        ''' </summary>
        Private Function OnBeginSnimi_OPIS(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim isNew As Boolean = CType(inValues(1),Boolean)
            Dim DSS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Return Me.BeginSnimi_OPIS(FirmaID, isNew, DSS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns three values instead of one: {sMessage, tmpID, newID}, with the ByRef outputs
        ''' first and the return value last. For a reply with newID 42 and tmpID 7, e.Results(1) is
        ''' 7 and e.Results(2) is 42.
        ''' </summary>
        Private Function OnEndSnimi_OPIS(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization returns the type's default value: Nothing for
            ' String, 0 for Integer. The locals are therefore definitely assigned before being
            ' passed ByRef, and EndSnimi_OPIS then replaces them.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim tmpID As Integer = Me.GetDefaultValueForInitialization(Of Integer)
            Dim retVal As Integer = Me.EndSnimi_OPIS(result, sMessage, tmpID)
            Return New Object() {sMessage, tmpID, retVal}
        End Function
        
        ''' <summary>
        ''' Hands the three-element result array to Snimi_OPISCompletedEventArgs when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnSnimi_OPISCompleted(ByVal state As Object)
            If (Not (Me.Snimi_OPISCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Snimi_OPISCompleted(Me, New Snimi_OPISCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts Snimi_OPIS with userState Nothing.
        ''' </summary>
        Public Overloads Sub Snimi_OPISAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet)
            Me.Snimi_OPISAsync(FirmaID, isNew, DSS, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the Snimi_OPIS delegates. The end delegate here produces three results instead of
        ''' one.
        ''' </summary>
        Public Overloads Sub Snimi_OPISAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginSnimi_OPISDelegate Is Nothing) Then
                Me.onBeginSnimi_OPISDelegate = AddressOf Me.OnBeginSnimi_OPIS
            End If
            If (Me.onEndSnimi_OPISDelegate Is Nothing) Then
                Me.onEndSnimi_OPISDelegate = AddressOf Me.OnEndSnimi_OPIS
            End If
            If (Me.onSnimi_OPISCompletedDelegate Is Nothing) Then
                Me.onSnimi_OPISCompletedDelegate = AddressOf Me.OnSnimi_OPISCompleted
            End If
            ' Packs {FirmaID, isNew, DSS}, the order OnBeginSnimi_OPIS reads back.
            MyBase.InvokeAsync(Me.onBeginSnimi_OPISDelegate, New Object() {FirmaID, isNew, DSS}, Me.onEndSnimi_OPISDelegate, Me.onSnimi_OPISCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking save call that returns the service's String reply. isNew is passed through
        ''' unchanged.
        ''' </summary>
        Public Function Snimi_Partneri(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet) As String Implements ICloudSifrarnici.Snimi_Partneri
            Return MyBase.Channel.Snimi_Partneri(Firma, isNew, DS)
        End Function
        
        ''' <summary>
        ''' Begin half of the Snimi_Partneri pair. Finish it with EndSnimi_Partneri.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimi_Partneri(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudSifrarnici.BeginSnimi_Partneri
            Return MyBase.Channel.BeginSnimi_Partneri(Firma, isNew, DS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String reply of a BeginSnimi_Partneri call and rethrows a remote failure
        ''' here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimi_Partneri(ByVal result As System.IAsyncResult) As String Implements ICloudSifrarnici.EndSnimi_Partneri
            Return MyBase.Channel.EndSnimi_Partneri(result)
        End Function
        
        ''' <summary>
        ''' Reads Firma at 0, the boxed Boolean isNew at 1 and the DataSet at 2.
        ''' </summary>
        Private Function OnBeginSnimi_Partneri(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim isNew As Boolean = CType(inValues(1),Boolean)
            Dim DS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Return Me.BeginSnimi_Partneri(Firma, isNew, DS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single String reply in the result array.
        ''' </summary>
        Private Function OnEndSnimi_Partneri(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndSnimi_Partneri(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Snimi_PartneriCompleted with the copied completion data, only if handlers exist.
        ''' </summary>
        Private Sub OnSnimi_PartneriCompleted(ByVal state As Object)
            If (Not (Me.Snimi_PartneriCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Snimi_PartneriCompleted(Me, New Snimi_PartneriCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts Snimi_Partneri without a user state token.
        ''' </summary>
        Public Overloads Sub Snimi_PartneriAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet)
            Me.Snimi_PartneriAsync(Firma, isNew, DS, Nothing)
        End Sub
        
        ''' <summary>
        ''' First use on this instance creates the Snimi_Partneri delegates, and later calls reuse
        ''' them.
        ''' </summary>
        Public Overloads Sub Snimi_PartneriAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginSnimi_PartneriDelegate Is Nothing) Then
                Me.onBeginSnimi_PartneriDelegate = AddressOf Me.OnBeginSnimi_Partneri
            End If
            If (Me.onEndSnimi_PartneriDelegate Is Nothing) Then
                Me.onEndSnimi_PartneriDelegate = AddressOf Me.OnEndSnimi_Partneri
            End If
            If (Me.onSnimi_PartneriCompletedDelegate Is Nothing) Then
                Me.onSnimi_PartneriCompletedDelegate = AddressOf Me.OnSnimi_PartneriCompleted
            End If
            ' Packs {Firma, isNew, DS} in the order OnBeginSnimi_Partneri expects.
            MyBase.InvokeAsync(Me.onBeginSnimi_PartneriDelegate, New Object() {Firma, isNew, DS}, Me.onEndSnimi_PartneriDelegate, Me.onSnimi_PartneriCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same message shape as Snimi_OPIS: it sends a SifReq3 and returns a SifResp3 carrying
        ''' sMessage, tmpID and newID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function Snimi_Grad(ByVal request As LineWin.CloudSifrarnici.SifReq3) As LineWin.CloudSifrarnici.SifResp3 Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Snimi_Grad
            Return MyBase.Channel.Snimi_Grad(request)
        End Function
        
        ''' <summary>
        ''' Flattens the call like Snimi_OPIS does. A reply with newID 15 and tmpID 3 returns 15,
        ''' sets tmpID to 3 and copies sMessage.
        ''' </summary>
        Public Overloads Function Snimi_Grad(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByRef sMessage As String, ByRef tmpID As Integer) As Integer
            Dim inValue As LineWin.CloudSifrarnici.SifReq3 = New LineWin.CloudSifrarnici.SifReq3()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.DSS = DSS
            ' Calls through the interface so that the request-object member, and with it the
            ' channel, handles the call.
            Dim retVal As LineWin.CloudSifrarnici.SifResp3 = CType(Me,LineWin.CloudSifrarnici.ICloudSifrarnici).Snimi_Grad(inValue)
            sMessage = retVal.sMessage
            tmpID = retVal.tmpID
            Return retVal.newID
        End Function
        
        ''' <summary>
        ''' Begin half of the message-object form for Snimi_Grad.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function BeginSnimi_Grad(ByVal request As LineWin.CloudSifrarnici.SifReq3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginSnimi_Grad
            Return MyBase.Channel.BeginSnimi_Grad(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the SifReq3 from loose arguments and starts the call. The reply is collected with
        ''' an EndSnimi_Grad overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function BeginSnimi_Grad(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudSifrarnici.SifReq3 = New LineWin.CloudSifrarnici.SifReq3()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.DSS = DSS
            Return CType(Me,LineWin.CloudSifrarnici.ICloudSifrarnici).BeginSnimi_Grad(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the raw SifResp3 for a BeginSnimi_Grad call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function EndSnimi_Grad(ByVal result As System.IAsyncResult) As LineWin.CloudSifrarnici.SifResp3 Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndSnimi_Grad
            Return MyBase.Channel.EndSnimi_Grad(result)
        End Function
        
        ''' <summary>
        ''' Splits the reply into ByRef sMessage and tmpID, and returns newID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function EndSnimi_Grad(ByVal result As System.IAsyncResult, ByRef sMessage As String, ByRef tmpID As Integer) As Integer
            Dim retVal As LineWin.CloudSifrarnici.SifResp3 = CType(Me,LineWin.CloudSifrarnici.ICloudSifrarnici).EndSnimi_Grad(result)
            sMessage = retVal.sMessage
            tmpID = retVal.tmpID
            Return retVal.newID
        End Function
        
        ''' <summary>
        ''' Unpacks FirmaID, isNew and DSS and starts the call through the flattened Begin overload.
        ''' </summary>
        Private Function OnBeginSnimi_Grad(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim isNew As Boolean = CType(inValues(1),Boolean)
            Dim DSS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Return Me.BeginSnimi_Grad(FirmaID, isNew, DSS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Produces {sMessage, tmpID, newID} for e.Results, the same three-slot order as
        ''' OnEndSnimi_OPIS. The locals start at Nothing and 0 until EndSnimi_Grad assigns them.
        ''' </summary>
        Private Function OnEndSnimi_Grad(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim tmpID As Integer = Me.GetDefaultValueForInitialization(Of Integer)
            Dim retVal As Integer = Me.EndSnimi_Grad(result, sMessage, tmpID)
            Return New Object() {sMessage, tmpID, retVal}
        End Function
        
        ''' <summary>
        ''' Passes the three-element results to Snimi_GradCompleted subscribers, if there are any.
        ''' </summary>
        Private Sub OnSnimi_GradCompleted(ByVal state As Object)
            If (Not (Me.Snimi_GradCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Snimi_GradCompleted(Me, New Snimi_GradCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts Snimi_Grad with userState Nothing.
        ''' </summary>
        Public Overloads Sub Snimi_GradAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet)
            Me.Snimi_GradAsync(FirmaID, isNew, DSS, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates any missing Snimi_Grad delegates, then queues the call. The method returns
        ''' before the service replies.
        ''' </summary>
        Public Overloads Sub Snimi_GradAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginSnimi_GradDelegate Is Nothing) Then
                Me.onBeginSnimi_GradDelegate = AddressOf Me.OnBeginSnimi_Grad
            End If
            If (Me.onEndSnimi_GradDelegate Is Nothing) Then
                Me.onEndSnimi_GradDelegate = AddressOf Me.OnEndSnimi_Grad
            End If
            If (Me.onSnimi_GradCompletedDelegate Is Nothing) Then
                Me.onSnimi_GradCompletedDelegate = AddressOf Me.OnSnimi_GradCompleted
            End If
            ' The argument order {FirmaID, isNew, DSS} is what OnBeginSnimi_Grad reads back.
            MyBase.InvokeAsync(Me.onBeginSnimi_GradDelegate, New Object() {FirmaID, isNew, DSS}, Me.onEndSnimi_GradDelegate, Me.onSnimi_GradCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Deletes by an Integer ID and returns the service's String reply.
        ''' </summary>
        Public Function Brisi_Grad(ByVal Firma As String, ByVal ID As Integer) As String Implements ICloudSifrarnici.Brisi_Grad
            Return MyBase.Channel.Brisi_Grad(Firma, ID)
        End Function
        
        ''' <summary>
        ''' Begin half of the Brisi_Grad pair. Pass its IAsyncResult to EndBrisi_Grad.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBrisi_Grad(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudSifrarnici.BeginBrisi_Grad
            Return MyBase.Channel.BeginBrisi_Grad(Firma, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends a BeginBrisi_Grad call and returns the reply or throws the remote failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndBrisi_Grad(ByVal result As System.IAsyncResult) As String Implements ICloudSifrarnici.EndBrisi_Grad
            Return MyBase.Channel.EndBrisi_Grad(result)
        End Function
        
        ''' <summary>
        ''' Expects Firma at index 0 and a boxed Integer ID at index 1, the same layout as the
        ''' Brisi_OPIS array.
        ''' </summary>
        Private Function OnBeginBrisi_Grad(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            ' CType unboxes the Integer ID. A value that cannot convert to Integer fails here,
            ' inside the begin stage.
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginBrisi_Grad(Firma, ID, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
