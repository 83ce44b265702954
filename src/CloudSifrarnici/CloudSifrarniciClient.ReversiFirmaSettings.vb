' Exposes remote service operations for reversal records, deletion checks, per-firm settings and a
' policy save, each offered as a blocking call, a Begin/End pair and an event-based Async method.
' Every blocking call and Begin/End pair forwards straight to the channel from ClientBase. Each
' Async method (its delegates created lazily) goes through ClientBase.InvokeAsync, which runs the
' private OnBegin helper to unpack the argument array, then the OnEnd helper to pack results into
' an object array, then the OnCompleted helper to raise the matching event. The policy save wraps
' its three arguments in a SifReq3 request and returns only the sMessage of the SifResp1 reply.
Namespace CloudSifrarnici
Partial Public Class CloudSifrarniciClient
    Inherits System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici)
    Implements LineWin.CloudSifrarnici.ICloudSifrarnici

    ''' <summary>
    ''' Starts Brisi_Sitni without blocking, passing Firma and Sifra in that order as the argument
    ''' array; the outcome arrives later through the completion delegate, not as a return value.
    ''' </summary>
    Public Overloads Sub Brisi_SitniAsync(ByVal Firma As String, ByVal Sifra As String, ByVal userState As Object)
        ' Each of the three delegate fields is assigned on the first Async call for this client
        ' instance and reused on later calls, so repeated calls do not allocate new delegates.
        If (Me.onBeginBrisi_SitniDelegate Is Nothing) Then
            Me.onBeginBrisi_SitniDelegate = AddressOf OnBeginBrisi_Sitni
        End If
        If (Me.onEndBrisi_SitniDelegate Is Nothing) Then
            Me.onEndBrisi_SitniDelegate = AddressOf OnEndBrisi_Sitni
        End If
        If (Me.onBrisi_SitniCompletedDelegate Is Nothing) Then
            Me.onBrisi_SitniCompletedDelegate = AddressOf OnBrisi_SitniCompleted
        End If
        ' InvokeAsync calls the begin delegate with the array, calls the end delegate when the
        ' channel completes, and posts the completion delegate with an
        ' InvokeAsyncCompletedEventArgs carrying results, error, cancellation flag and userState.
        MyBase.InvokeAsync(Me.onBeginBrisi_SitniDelegate, New Object() {Firma, Sifra}, Me.onEndBrisi_SitniDelegate, Me.onBrisi_SitniCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Blocking call: the channel fills sMessage through the ByRef argument and returns the
    ''' DataSet.
    ''' </summary>
    Public Function PopulateGrid_Reversi(ByVal Firma As String, ByVal MyPosiljalac As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudSifrarnici.ICloudSifrarnici.PopulateGrid_Reversi
        Return MyBase.Channel.PopulateGrid_Reversi(Firma, MyPosiljalac, sMessage)
    End Function

    ''' <summary>
    ''' Begin half of the asynchronous pattern; the caller must pass the returned IAsyncResult to
    ''' EndPopulateGrid_Reversi to obtain the DataSet and the final sMessage.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginPopulateGrid_Reversi(ByVal Firma As String, ByVal MyPosiljalac As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginPopulateGrid_Reversi
        Return MyBase.Channel.BeginPopulateGrid_Reversi(Firma, MyPosiljalac, sMessage, callback, asyncState)
    End Function

    ''' <summary>
    ''' sMessage is filled only here, at End time; any value it held before the call is replaced by
    ''' whatever the channel writes back.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndPopulateGrid_Reversi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndPopulateGrid_Reversi
        Return MyBase.Channel.EndPopulateGrid_Reversi(sMessage, result)
    End Function

    ''' <summary>
    ''' Unpacks the array built by PopulateGrid_ReversiAsync by position: 0 is Firma, 1 is
    ''' MyPosiljalac, 2 is sMessage. Changing the order in the Async method without changing it here
    ''' would feed the wrong values to the service. sMessage is a local, so anything written into it
    ''' ByRef is discarded.
    ''' </summary>
    Private Function OnBeginPopulateGrid_Reversi(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim Firma As String = CType(inValues(0), String)
        Dim MyPosiljalac As String = CType(inValues(1), String)
        Dim sMessage As String = CType(inValues(2), String)
        Return Me.BeginPopulateGrid_Reversi(Firma, MyPosiljalac, sMessage, callback, asyncState)
    End Function

    ''' <summary>
    ''' Builds the results array in a fixed order, message at index 0 and DataSet at index 1. For
    ''' example, if the service writes "ok" and returns a DataSet ds, the array is {"ok", ds}, which
    ''' the completed-event arguments receive as e.Results.
    ''' </summary>
    Private Function OnEndPopulateGrid_Reversi(ByVal result As System.IAsyncResult) As Object()
        ' GetDefaultValueForInitialization yields Nothing for String; it only gives the ByRef
        ' variable a definite value before End overwrites it.
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
        Dim retVal As System.Data.DataSet = Me.EndPopulateGrid_Reversi(sMessage, result)
        Return New Object() {sMessage, retVal}
    End Function

    ''' <summary>
    ''' Runs after completion with the InvokeAsyncCompletedEventArgs that InvokeAsync posted as
    ''' state; it rewraps them into the typed event-argument class so handlers see the results
    ''' array.
    ''' </summary>
    Private Sub OnPopulateGrid_ReversiCompleted(ByVal state As Object)
        ' Checking the event's backing field first skips the cast and the allocation of event
        ' arguments when no handler is attached.
        If (Not (Me.PopulateGrid_ReversiCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
            RaiseEvent PopulateGrid_ReversiCompleted(Me, New PopulateGrid_ReversiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Convenience overload that passes Nothing as userState, so handlers cannot tell concurrent
    ''' calls apart by state.
    ''' </summary>
    Public Overloads Sub PopulateGrid_ReversiAsync(ByVal Firma As String, ByVal MyPosiljalac As String, ByVal sMessage As String)
        Me.PopulateGrid_ReversiAsync(Firma, MyPosiljalac, sMessage, Nothing)
    End Sub

    ''' <summary>
    ''' Event-based entry point; sMessage is ByVal here, so the service's reply message reaches the
    ''' caller only through the PopulateGrid_ReversiCompleted event results.
    ''' </summary>
    Public Overloads Sub PopulateGrid_ReversiAsync(ByVal Firma As String, ByVal MyPosiljalac As String, ByVal sMessage As String, ByVal userState As Object)
        If (Me.onBeginPopulateGrid_ReversiDelegate Is Nothing) Then
            Me.onBeginPopulateGrid_ReversiDelegate = AddressOf OnBeginPopulateGrid_Reversi
        End If
        If (Me.onEndPopulateGrid_ReversiDelegate Is Nothing) Then
            Me.onEndPopulateGrid_ReversiDelegate = AddressOf OnEndPopulateGrid_Reversi
        End If
        If (Me.onPopulateGrid_ReversiCompletedDelegate Is Nothing) Then
            Me.onPopulateGrid_ReversiCompletedDelegate = AddressOf OnPopulateGrid_ReversiCompleted
        End If
        ' The array order Firma, MyPosiljalac, sMessage must match the indexes read in
        ' OnBeginPopulateGrid_Reversi.
        MyBase.InvokeAsync(Me.onBeginPopulateGrid_ReversiDelegate, New Object() {Firma, MyPosiljalac, sMessage}, Me.onEndPopulateGrid_ReversiDelegate, Me.onPopulateGrid_ReversiCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Blocking save of the supplied DataSet; the Boolean result and the ByRef sMessage both come
    ''' from the channel.
    ''' </summary>
    Public Function Snimi_Revers(ByVal Firma As String, ByVal MyPosiljalac As String, ByVal DS As System.Data.DataSet, ByRef sMessage As String) As Boolean Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Snimi_Revers
        Return MyBase.Channel.Snimi_Revers(Firma, MyPosiljalac, DS, sMessage)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginSnimi_Revers(ByVal Firma As String, ByVal MyPosiljalac As String, ByVal DS As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginSnimi_Revers
        Return MyBase.Channel.BeginSnimi_Revers(Firma, MyPosiljalac, DS, sMessage, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndSnimi_Revers(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndSnimi_Revers
        Return MyBase.Channel.EndSnimi_Revers(sMessage, result)
    End Function

    ''' <summary>
    ''' Positions are 0 Firma, 1 MyPosiljalac, 2 DS, 3 sMessage, matching the array built in
    ''' Snimi_ReversAsync; the DataSet is cast back from Object.
    ''' </summary>
    Private Function OnBeginSnimi_Revers(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim Firma As String = CType(inValues(0), String)
        Dim MyPosiljalac As String = CType(inValues(1), String)
        Dim DS As System.Data.DataSet = CType(inValues(2), System.Data.DataSet)
        Dim sMessage As String = CType(inValues(3), String)
        Return Me.BeginSnimi_Revers(Firma, MyPosiljalac, DS, sMessage, callback, asyncState)
    End Function

    ''' <summary>
    ''' Results array is {sMessage, Boolean}; the Boolean is boxed into the Object array, so readers
    ''' must unbox it from index 1.
    ''' </summary>
    Private Function OnEndSnimi_Revers(ByVal result As System.IAsyncResult) As Object()
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
        Dim retVal As Boolean = Me.EndSnimi_Revers(sMessage, result)
        Return New Object() {sMessage, retVal}
    End Function

    ''' <summary>
    ''' Rewraps the posted state as Snimi_ReversCompletedEventArgs; nothing is raised when no
    ''' handler is subscribed.
    ''' </summary>
    Private Sub OnSnimi_ReversCompleted(ByVal state As Object)
        If (Not (Me.Snimi_ReversCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
            RaiseEvent Snimi_ReversCompleted(Me, New Snimi_ReversCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub Snimi_ReversAsync(ByVal Firma As String, ByVal MyPosiljalac As String, ByVal DS As System.Data.DataSet, ByVal sMessage As String)
        Me.Snimi_ReversAsync(Firma, MyPosiljalac, DS, sMessage, Nothing)
    End Sub

    ''' <summary>
    ''' Sends the DataSet and message as the four-element array Firma, MyPosiljalac, DS, sMessage
    ''' through InvokeAsync; the Boolean outcome arrives with the completed event.
    ''' </summary>
    Public Overloads Sub Snimi_ReversAsync(ByVal Firma As String, ByVal MyPosiljalac As String, ByVal DS As System.Data.DataSet, ByVal sMessage As String, ByVal userState As Object)
        If (Me.onBeginSnimi_ReversDelegate Is Nothing) Then
            Me.onBeginSnimi_ReversDelegate = AddressOf OnBeginSnimi_Revers
        End If
        If (Me.onEndSnimi_ReversDelegate Is Nothing) Then
            Me.onEndSnimi_ReversDelegate = AddressOf OnEndSnimi_Revers
        End If
        If (Me.onSnimi_ReversCompletedDelegate Is Nothing) Then
            Me.onSnimi_ReversCompletedDelegate = AddressOf OnSnimi_ReversCompleted
        End If
        ' The element order here defines the indexes OnBeginSnimi_Revers reads.
        MyBase.InvokeAsync(Me.onBeginSnimi_ReversDelegate, New Object() {Firma, MyPosiljalac, DS, sMessage}, Me.onEndSnimi_ReversDelegate, Me.onSnimi_ReversCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Blocking print query: zaSifru sits between Firma and MyPosiljalac, unlike the other reversal
    ''' calls, so positional callers must keep that order.
    ''' </summary>
    Public Function Print_Reversi(ByVal Firma As String, ByVal zaSifru As String, ByVal MyPosiljalac As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Print_Reversi
        Return MyBase.Channel.Print_Reversi(Firma, zaSifru, MyPosiljalac, sMessage)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginPrint_Reversi(ByVal Firma As String, ByVal zaSifru As String, ByVal MyPosiljalac As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginPrint_Reversi
        Return MyBase.Channel.BeginPrint_Reversi(Firma, zaSifru, MyPosiljalac, sMessage, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndPrint_Reversi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndPrint_Reversi
        Return MyBase.Channel.EndPrint_Reversi(sMessage, result)
    End Function

    ''' <summary>
    ''' Indexes are 0 Firma, 1 zaSifru, 2 MyPosiljalac, 3 sMessage, mirroring the array in
    ''' Print_ReversiAsync.
    ''' </summary>
    Private Function OnBeginPrint_Reversi(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim Firma As String = CType(inValues(0), String)
        Dim zaSifru As String = CType(inValues(1), String)
        Dim MyPosiljalac As String = CType(inValues(2), String)
        Dim sMessage As String = CType(inValues(3), String)
        Return Me.BeginPrint_Reversi(Firma, zaSifru, MyPosiljalac, sMessage, callback, asyncState)
    End Function

    ''' <summary>
    ''' Same layout as the other reversal calls: message at index 0, DataSet at index 1.
    ''' </summary>
    Private Function OnEndPrint_Reversi(ByVal result As System.IAsyncResult) As Object()
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
        Dim retVal As System.Data.DataSet = Me.EndPrint_Reversi(sMessage, result)
        Return New Object() {sMessage, retVal}
    End Function

    ''' <summary>
    ''' Raises Print_ReversiCompleted with typed arguments built from the posted state.
    ''' </summary>
    Private Sub OnPrint_ReversiCompleted(ByVal state As Object)
        If (Not (Me.Print_ReversiCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
            RaiseEvent Print_ReversiCompleted(Me, New Print_ReversiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub Print_ReversiAsync(ByVal Firma As String, ByVal zaSifru As String, ByVal MyPosiljalac As String, ByVal sMessage As String)
        Me.Print_ReversiAsync(Firma, zaSifru, MyPosiljalac, sMessage, Nothing)
    End Sub

    ''' <summary>
    ''' Builds the four-element array in the order Firma, zaSifru, MyPosiljalac, sMessage and hands
    ''' it to InvokeAsync with the three cached delegates.
    ''' </summary>
    Public Overloads Sub Print_ReversiAsync(ByVal Firma As String, ByVal zaSifru As String, ByVal MyPosiljalac As String, ByVal sMessage As String, ByVal userState As Object)
        If (Me.onBeginPrint_ReversiDelegate Is Nothing) Then
            Me.onBeginPrint_ReversiDelegate = AddressOf OnBeginPrint_Reversi
        End If
        If (Me.onEndPrint_ReversiDelegate Is Nothing) Then
            Me.onEndPrint_ReversiDelegate = AddressOf OnEndPrint_Reversi
        End If
        If (Me.onPrint_ReversiCompletedDelegate Is Nothing) Then
            Me.onPrint_ReversiCompletedDelegate = AddressOf OnPrint_ReversiCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginPrint_ReversiDelegate, New Object() {Firma, zaSifru, MyPosiljalac, sMessage}, Me.onEndPrint_ReversiDelegate, Me.onPrint_ReversiCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Blocking call with no ByRef message; the service's whole answer is the returned String.
    ''' </summary>
    Public Function ProvjeraBrisanja_Detalji(ByVal FirmaID As String, ByVal Posiljalac As String, ByVal Vrijednost As String) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.ProvjeraBrisanja_Detalji
        Return MyBase.Channel.ProvjeraBrisanja_Detalji(FirmaID, Posiljalac, Vrijednost)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginProvjeraBrisanja_Detalji(ByVal FirmaID As String, ByVal Posiljalac As String, ByVal Vrijednost As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginProvjeraBrisanja_Detalji
        Return MyBase.Channel.BeginProvjeraBrisanja_Detalji(FirmaID, Posiljalac, Vrijednost, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndProvjeraBrisanja_Detalji(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndProvjeraBrisanja_Detalji
        Return MyBase.Channel.EndProvjeraBrisanja_Detalji(result)
    End Function

    ''' <summary>
    ''' Positions 0 FirmaID, 1 Posiljalac, 2 Vrijednost match the array built in
    ''' ProvjeraBrisanja_DetaljiAsync.
    ''' </summary>
    Private Function OnBeginProvjeraBrisanja_Detalji(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim Posiljalac As String = CType(inValues(1), String)
        Dim Vrijednost As String = CType(inValues(2), String)
        Return Me.BeginProvjeraBrisanja_Detalji(FirmaID, Posiljalac, Vrijednost, callback, asyncState)
    End Function

    ''' <summary>
    ''' With no output parameter, the results array holds only the returned String at index 0.
    ''' </summary>
    Private Function OnEndProvjeraBrisanja_Detalji(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndProvjeraBrisanja_Detalji(result)
        Return New Object() {retVal}
    End Function

    ''' <summary>
    ''' Raises ProvjeraBrisanja_DetaljiCompleted; the String reaches handlers through the typed
    ''' arguments built from e.Results.
    ''' </summary>
    Private Sub OnProvjeraBrisanja_DetaljiCompleted(ByVal state As Object)
        If (Not (Me.ProvjeraBrisanja_DetaljiCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
            RaiseEvent ProvjeraBrisanja_DetaljiCompleted(Me, New ProvjeraBrisanja_DetaljiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub ProvjeraBrisanja_DetaljiAsync(ByVal FirmaID As String, ByVal Posiljalac As String, ByVal Vrijednost As String)
        Me.ProvjeraBrisanja_DetaljiAsync(FirmaID, Posiljalac, Vrijednost, Nothing)
    End Sub

    ''' <summary>
    ''' Packs FirmaID, Posiljalac, Vrijednost in that order; the indexes in
    ''' OnBeginProvjeraBrisanja_Detalji depend on it.
    ''' </summary>
    Public Overloads Sub ProvjeraBrisanja_DetaljiAsync(ByVal FirmaID As String, ByVal Posiljalac As String, ByVal Vrijednost As String, ByVal userState As Object)
        If (Me.onBeginProvjeraBrisanja_DetaljiDelegate Is Nothing) Then
            Me.onBeginProvjeraBrisanja_DetaljiDelegate = AddressOf OnBeginProvjeraBrisanja_Detalji
        End If
        If (Me.onEndProvjeraBrisanja_DetaljiDelegate Is Nothing) Then
            Me.onEndProvjeraBrisanja_DetaljiDelegate = AddressOf OnEndProvjeraBrisanja_Detalji
        End If
        If (Me.onProvjeraBrisanja_DetaljiCompletedDelegate Is Nothing) Then
            Me.onProvjeraBrisanja_DetaljiCompletedDelegate = AddressOf OnProvjeraBrisanja_DetaljiCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginProvjeraBrisanja_DetaljiDelegate, New Object() {FirmaID, Posiljalac, Vrijednost}, Me.onEndProvjeraBrisanja_DetaljiDelegate, Me.onProvjeraBrisanja_DetaljiCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' One-way in effect for the caller: it returns nothing, so success is known only by the
    ''' absence of an exception from the channel.
    ''' </summary>
    Public Sub SaveFirmaSettings(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal Naziv As String, ByVal Value1 As String, ByVal Value2 As String) Implements LineWin.CloudSifrarnici.ICloudSifrarnici.SaveFirmaSettings
        MyBase.Channel.SaveFirmaSettings(FirmaID, isNew, Naziv, Value1, Value2)
    End Sub

    ''' <summary>
    ''' Begin half of the settings save; EndSaveFirmaSettings must still be called, since a service
    ''' fault surfaces only there.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginSaveFirmaSettings(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal Naziv As String, ByVal Value1 As String, ByVal Value2 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginSaveFirmaSettings
        Return MyBase.Channel.BeginSaveFirmaSettings(FirmaID, isNew, Naziv, Value1, Value2, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Sub EndSaveFirmaSettings(ByVal result As System.IAsyncResult) Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndSaveFirmaSettings
        MyBase.Channel.EndSaveFirmaSettings(result)
    End Sub

    ''' <summary>
    ''' Positions are 0 FirmaID, 1 isNew, 2 Naziv, 3 Value1, 4 Value2; isNew arrives boxed in the
    ''' Object array and CType unboxes it to Boolean.
    ''' </summary>
    Private Function OnBeginSaveFirmaSettings(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim isNew As Boolean = CType(inValues(1), Boolean)
        Dim Naziv As String = CType(inValues(2), String)
        Dim Value1 As String = CType(inValues(3), String)
        Dim Value2 As String = CType(inValues(4), String)
        Return Me.BeginSaveFirmaSettings(FirmaID, isNew, Naziv, Value1, Value2, callback, asyncState)
    End Function

    ''' <summary>
    ''' End is still called so that a fault is thrown here and reported through the event's Error,
    ''' even though there are no results; Nothing stands for the empty results array.
    ''' </summary>
    Private Function OnEndSaveFirmaSettings(ByVal result As System.IAsyncResult) As Object()
        Me.EndSaveFirmaSettings(result)
        Return Nothing
    End Function

    ''' <summary>
    ''' Uses the plain AsyncCompletedEventArgs because the operation has no results; handlers only
    ''' get Error, Cancelled and UserState.
    ''' </summary>
    Private Sub OnSaveFirmaSettingsCompleted(ByVal state As Object)
        If (Not (Me.SaveFirmaSettingsCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
            RaiseEvent SaveFirmaSettingsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub SaveFirmaSettingsAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal Naziv As String, ByVal Value1 As String, ByVal Value2 As String)
        Me.SaveFirmaSettingsAsync(FirmaID, isNew, Naziv, Value1, Value2, Nothing)
    End Sub

    ''' <summary>
    ''' Packs the five arguments in the order FirmaID, isNew, Naziv, Value1, Value2, with the
    ''' Boolean boxed into the Object array.
    ''' </summary>
    Public Overloads Sub SaveFirmaSettingsAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal Naziv As String, ByVal Value1 As String, ByVal Value2 As String, ByVal userState As Object)
        If (Me.onBeginSaveFirmaSettingsDelegate Is Nothing) Then
            Me.onBeginSaveFirmaSettingsDelegate = AddressOf OnBeginSaveFirmaSettings
        End If
        If (Me.onEndSaveFirmaSettingsDelegate Is Nothing) Then
            Me.onEndSaveFirmaSettingsDelegate = AddressOf OnEndSaveFirmaSettings
        End If
        If (Me.onSaveFirmaSettingsCompletedDelegate Is Nothing) Then
            Me.onSaveFirmaSettingsCompletedDelegate = AddressOf OnSaveFirmaSettingsCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginSaveFirmaSettingsDelegate, New Object() {FirmaID, isNew, Naziv, Value1, Value2}, Me.onEndSaveFirmaSettingsDelegate, Me.onSaveFirmaSettingsCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Blocking removal keyed by FirmaID and Naziv; like the save, it reports failure only by
    ''' throwing.
    ''' </summary>
    Public Sub RemoveFirmaSettings(ByVal FirmaID As String, ByVal Naziv As String) Implements LineWin.CloudSifrarnici.ICloudSifrarnici.RemoveFirmaSettings
        MyBase.Channel.RemoveFirmaSettings(FirmaID, Naziv)
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginRemoveFirmaSettings(ByVal FirmaID As String, ByVal Naziv As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginRemoveFirmaSettings
        Return MyBase.Channel.BeginRemoveFirmaSettings(FirmaID, Naziv, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Sub EndRemoveFirmaSettings(ByVal result As System.IAsyncResult) Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndRemoveFirmaSettings
        MyBase.Channel.EndRemoveFirmaSettings(result)
    End Sub

    ''' <summary>
    ''' Positions are 0 FirmaID, 1 Naziv, as built in RemoveFirmaSettingsAsync.
    ''' </summary>
    Private Function OnBeginRemoveFirmaSettings(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim Naziv As String = CType(inValues(1), String)
        Return Me.BeginRemoveFirmaSettings(FirmaID, Naziv, callback, asyncState)
    End Function

    ''' <summary>
    ''' Calls End only to surface a fault; Nothing is returned because the operation has no output.
    ''' </summary>
    Private Function OnEndRemoveFirmaSettings(ByVal result As System.IAsyncResult) As Object()
        Me.EndRemoveFirmaSettings(result)
        Return Nothing
    End Function

    ''' <summary>
    ''' Raises RemoveFirmaSettingsCompleted with the plain AsyncCompletedEventArgs, since there is
    ''' nothing to return.
    ''' </summary>
    Private Sub OnRemoveFirmaSettingsCompleted(ByVal state As Object)
        If (Not (Me.RemoveFirmaSettingsCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
            RaiseEvent RemoveFirmaSettingsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub RemoveFirmaSettingsAsync(ByVal FirmaID As String, ByVal Naziv As String)
        Me.RemoveFirmaSettingsAsync(FirmaID, Naziv, Nothing)
    End Sub

    ''' <summary>
    ''' Packs FirmaID and Naziv in that order; OnBeginRemoveFirmaSettings reads them by the same
    ''' indexes.
    ''' </summary>
    Public Overloads Sub RemoveFirmaSettingsAsync(ByVal FirmaID As String, ByVal Naziv As String, ByVal userState As Object)
        If (Me.onBeginRemoveFirmaSettingsDelegate Is Nothing) Then
            Me.onBeginRemoveFirmaSettingsDelegate = AddressOf OnBeginRemoveFirmaSettings
        End If
        If (Me.onEndRemoveFirmaSettingsDelegate Is Nothing) Then
            Me.onEndRemoveFirmaSettingsDelegate = AddressOf OnEndRemoveFirmaSettings
        End If
        If (Me.onRemoveFirmaSettingsCompletedDelegate Is Nothing) Then
            Me.onRemoveFirmaSettingsCompletedDelegate = AddressOf OnRemoveFirmaSettingsCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginRemoveFirmaSettingsDelegate, New Object() {FirmaID, Naziv}, Me.onEndRemoveFirmaSettingsDelegate, Me.onRemoveFirmaSettingsCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Blocking load of all settings for one firm, returned as a DataSet from the channel.
    ''' </summary>
    Public Function LoadFirmaSettings(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudSifrarnici.ICloudSifrarnici.LoadFirmaSettings
        Return MyBase.Channel.LoadFirmaSettings(FirmaID)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginLoadFirmaSettings(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginLoadFirmaSettings
        Return MyBase.Channel.BeginLoadFirmaSettings(FirmaID, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndLoadFirmaSettings(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndLoadFirmaSettings
        Return MyBase.Channel.EndLoadFirmaSettings(result)
    End Function

    ''' <summary>
    ''' Only one argument, at index 0.
    ''' </summary>
    Private Function OnBeginLoadFirmaSettings(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Return Me.BeginLoadFirmaSettings(FirmaID, callback, asyncState)
    End Function

    ''' <summary>
    ''' Results array holds the DataSet alone at index 0.
    ''' </summary>
    Private Function OnEndLoadFirmaSettings(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As System.Data.DataSet = Me.EndLoadFirmaSettings(result)
        Return New Object() {retVal}
    End Function

    ''' <summary>
    ''' Raises LoadFirmaSettingsCompleted with typed arguments that expose the DataSet from
    ''' e.Results.
    ''' </summary>
    Private Sub OnLoadFirmaSettingsCompleted(ByVal state As Object)
        If (Not (Me.LoadFirmaSettingsCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
            RaiseEvent LoadFirmaSettingsCompleted(Me, New LoadFirmaSettingsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub LoadFirmaSettingsAsync(ByVal FirmaID As String)
        Me.LoadFirmaSettingsAsync(FirmaID, Nothing)
    End Sub

    ''' <summary>
    ''' Single-element array with FirmaID; completion arrives through LoadFirmaSettingsCompleted.
    ''' </summary>
    Public Overloads Sub LoadFirmaSettingsAsync(ByVal FirmaID As String, ByVal userState As Object)
        If (Me.onBeginLoadFirmaSettingsDelegate Is Nothing) Then
            Me.onBeginLoadFirmaSettingsDelegate = AddressOf OnBeginLoadFirmaSettings
        End If
        If (Me.onEndLoadFirmaSettingsDelegate Is Nothing) Then
            Me.onEndLoadFirmaSettingsDelegate = AddressOf OnEndLoadFirmaSettings
        End If
        If (Me.onLoadFirmaSettingsCompletedDelegate Is Nothing) Then
            Me.onLoadFirmaSettingsCompletedDelegate = AddressOf OnLoadFirmaSettingsCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginLoadFirmaSettingsDelegate, New Object() {FirmaID}, Me.onEndLoadFirmaSettingsDelegate, Me.onLoadFirmaSettingsCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Message-contract form of the policy save: the request object carries all inputs and the
    ''' response object carries the reply, and this is the member that implements the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function Snimi_Politike_New_DT(ByVal request As LineWin.CloudSifrarnici.SifReq3) As LineWin.CloudSifrarnici.SifResp1 Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Snimi_Politike_New_DT
        Return MyBase.Channel.Snimi_Politike_New_DT(request)
    End Function

    ''' <summary>
    ''' Convenience overload: it copies FirmaID, isNew and DSS into a new SifReq3, sends it, and
    ''' returns only sMessage from the SifResp1 reply, so the caller never handles the wrapper
    ''' types.
    ''' </summary>
    Public Function Snimi_Politike_New_DT(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet) As String
        Dim inValue As LineWin.CloudSifrarnici.SifReq3 = New LineWin.CloudSifrarnici.SifReq3()
        inValue.FirmaID = FirmaID
        inValue.isNew = isNew
        inValue.DSS = DSS
        ' The cast to the interface selects the request-taking implementation instead of this
        ' overload, so the call goes through the channel.
        Dim retVal As LineWin.CloudSifrarnici.SifResp1 = CType(Me, LineWin.CloudSifrarnici.ICloudSifrarnici).Snimi_Politike_New_DT(inValue)
        Return retVal.sMessage
    End Function

    ''' <summary>
    ''' Begin half taking the wrapped request; it pairs with
    ''' CloudSifrarnici_ICloudSifrarnici_EndSnimi_Politike_New_DT, which returns the wrapped
    ''' response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginSnimi_Politike_New_DT(ByVal request As LineWin.CloudSifrarnici.SifReq3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginSnimi_Politike_New_DT
        Return MyBase.Channel.BeginSnimi_Politike_New_DT(request, callback, asyncState)
    End Function

    ''' <summary>
    ''' Unwrapped Begin overload: builds the same SifReq3 as the blocking wrapper and starts the
    ''' call; its IAsyncResult goes to the String-returning EndSnimi_Politike_New_DT.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginSnimi_Politike_New_DT(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As LineWin.CloudSifrarnici.SifReq3 = New LineWin.CloudSifrarnici.SifReq3()
        inValue.FirmaID = FirmaID
        inValue.isNew = isNew
        inValue.DSS = DSS
        Return CType(Me, LineWin.CloudSifrarnici.ICloudSifrarnici).BeginSnimi_Politike_New_DT(inValue, callback, asyncState)
    End Function

    ''' <summary>
    ''' Carries this prefixed name because EndSnimi_Politike_New_DT is already taken by an overload
    ''' with the identical IAsyncResult parameter, and Visual Basic cannot overload by return type
    ''' alone; the Implements clause still binds it to the interface's End member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function CloudSifrarnici_ICloudSifrarnici_EndSnimi_Politike_New_DT(ByVal result As System.IAsyncResult) As LineWin.CloudSifrarnici.SifResp1 Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndSnimi_Politike_New_DT
        Return MyBase.Channel.EndSnimi_Politike_New_DT(result)
    End Function

    ''' <summary>
    ''' Unwrapped End: obtains the SifResp1 through the interface member and returns only its
    ''' sMessage.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndSnimi_Politike_New_DT(ByVal result As System.IAsyncResult) As String
        ' The interface cast reaches the SifResp1-returning implementation, since calling
        ' EndSnimi_Politike_New_DT by name here would resolve to this String-returning method.
        Dim retVal As LineWin.CloudSifrarnici.SifResp1 = CType(Me, LineWin.CloudSifrarnici.ICloudSifrarnici).EndSnimi_Politike_New_DT(result)
        Return retVal.sMessage
    End Function

    ''' <summary>
    ''' Positions are 0 FirmaID, 1 isNew (unboxed to Boolean), 2 DSS; it calls the unwrapped Begin
    ''' overload, which builds the SifReq3.
    ''' </summary>
    Private Function OnBeginSnimi_Politike_New_DT(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim isNew As Boolean = CType(inValues(1), Boolean)
        Dim DSS As System.Data.DataSet = CType(inValues(2), System.Data.DataSet)
        Return Me.BeginSnimi_Politike_New_DT(FirmaID, isNew, DSS, callback, asyncState)
    End Function

    ''' <summary>
    ''' The unwrapped End has already reduced the response to sMessage, so the results array holds
    ''' just that String at index 0.
    ''' </summary>
    Private Function OnEndSnimi_Politike_New_DT(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndSnimi_Politike_New_DT(result)
        Return New Object() {retVal}
    End Function

End Class
End Namespace
