' Exposes each remote operation of the service contract in up to three forms that all end at
' MyBase.Channel: a blocking call, a Begin/End pair built on IAsyncResult, and, for most
' operations, an event-based Async method. The Async form hands ClientBase.InvokeAsync three
' delegates. The begin adapter unpacks an Object array of arguments and calls the Begin method.
' The end adapter calls End and wraps the result in an array. The completion handler turns the
' base class's completion arguments into a typed event. The delegates live in per-operation fields
' that are filled lazily, and one client instance shares them across every call.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.ServiceModel


Namespace CloudSifrarnici
    
    Partial Public Class CloudSifrarniciClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici)
        Implements LineWin.CloudSifrarnici.ICloudSifrarnici
        
        ''' <summary>
        ''' Blocks until the service replies. Any fault or communication error comes back as an
        ''' exception from the channel call, not as a return value.
        ''' </summary>
        Public Function HelloMi() As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.HelloMi
            Return MyBase.Channel.HelloMi
        End Function
        
        ''' <summary>
        ''' Each IAsyncResult returned here must later be passed to EndHelloMi. That call waits for
        ''' completion if needed, yields the reply string and rethrows any error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginHelloMi(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginHelloMi
            Return MyBase.Channel.BeginHelloMi(callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndHelloMi(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndHelloMi
            Return MyBase.Channel.EndHelloMi(result)
        End Function
        
        ''' <summary>
        ''' Matches the begin-delegate signature that InvokeAsync expects. inValues is ignored
        ''' because HelloMiAsync passes Nothing for the arguments.
        ''' </summary>
        Private Function OnBeginHelloMi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginHelloMi(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The one-element array becomes e.Results in OnHelloMiCompleted. The reply string
        ''' therefore sits at index 0 of the array handed to HelloMiCompletedEventArgs.
        ''' </summary>
        Private Function OnEndHelloMi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndHelloMi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' state is the InvokeAsyncCompletedEventArgs built by the base class after the end
        ''' delegate ran or threw. If no handler is attached, the outcome, including any error, is
        ''' dropped silently.
        ''' </summary>
        Private Sub OnHelloMiCompleted(ByVal state As Object)
            If (Not (Me.HelloMiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                ' Error, Cancelled and UserState are copied through unchanged, so handlers must
                ' check e.Error before reading the result.
                RaiseEvent HelloMiCompleted(Me, New HelloMiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload; with a Nothing user state, handlers cannot tell overlapping calls
        ''' apart.
        ''' </summary>
        Public Sub HelloMiAsync()
            Me.HelloMiAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' The three delegates are created on first use and cached in fields, so later calls reuse
        ''' the same instances. All three must be set before InvokeAsync runs, because it invokes
        ''' them in begin, end, completion order.
        ''' </summary>
        Public Sub HelloMiAsync(ByVal userState As Object)
            If (Me.onBeginHelloMiDelegate Is Nothing) Then
                Me.onBeginHelloMiDelegate = AddressOf Me.OnBeginHelloMi
            End If
            If (Me.onEndHelloMiDelegate Is Nothing) Then
                Me.onEndHelloMiDelegate = AddressOf Me.OnEndHelloMi
            End If
            If (Me.onHelloMiCompletedDelegate Is Nothing) Then
                Me.onHelloMiCompletedDelegate = AddressOf Me.OnHelloMiCompleted
            End If
            ' No argument array is built because HelloMi takes no parameters, matching the ignored
            ' inValues in OnBeginHelloMi.
            MyBase.InvokeAsync(Me.onBeginHelloMiDelegate, Nothing, Me.onEndHelloMiDelegate, Me.onHelloMiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends the company identifier, the isNew flag and the DataSet over the channel as they
        ''' are, and returns whatever string the service sends back.
        ''' </summary>
        Public Function Snimi_VrstaNaloga(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Snimi_VrstaNaloga
            Return MyBase.Channel.Snimi_VrstaNaloga(Firma, isNew, DSS)
        End Function
        
        ''' <summary>
        ''' Same contract as BeginHelloMi: the result must be ended with EndSnimi_VrstaNaloga to get
        ''' the string or the error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimi_VrstaNaloga(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginSnimi_VrstaNaloga
            Return MyBase.Channel.BeginSnimi_VrstaNaloga(Firma, isNew, DSS, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimi_VrstaNaloga(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndSnimi_VrstaNaloga
            Return MyBase.Channel.EndSnimi_VrstaNaloga(result)
        End Function
        
        ''' <summary>
        ''' The indices must mirror the array built in Snimi_VrstaNalogaAsync. For a call with
        ''' ("F1", True, ds), the array is {"F1", True, ds}, so index 1 unboxes True. Reordering
        ''' either side would miscast or pass the wrong values.
        ''' </summary>
        Private Function OnBeginSnimi_VrstaNaloga(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim isNew As Boolean = CType(inValues(1),Boolean)
            Dim DSS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Return Me.BeginSnimi_VrstaNaloga(Firma, isNew, DSS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same wrapping as OnEndHelloMi; any exception from EndSnimi_VrstaNaloga propagates to
        ''' InvokeAsync, which reports it through e.Error instead.
        ''' </summary>
        Private Function OnEndSnimi_VrstaNaloga(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndSnimi_VrstaNaloga(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Snimi_VrstaNalogaCompleted only when a handler is attached; otherwise the saved
        ''' result is discarded.
        ''' </summary>
        Private Sub OnSnimi_VrstaNalogaCompleted(ByVal state As Object)
            If (Not (Me.Snimi_VrstaNalogaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Snimi_VrstaNalogaCompleted(Me, New Snimi_VrstaNalogaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Sub Snimi_VrstaNalogaAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet)
            Me.Snimi_VrstaNalogaAsync(Firma, isNew, DSS, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is not sent to the service. It travels through InvokeAsync and comes back as
        ''' e.UserState, letting a handler match a completion to its request.
        ''' </summary>
        Public Sub Snimi_VrstaNalogaAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginSnimi_VrstaNalogaDelegate Is Nothing) Then
                Me.onBeginSnimi_VrstaNalogaDelegate = AddressOf Me.OnBeginSnimi_VrstaNaloga
            End If
            If (Me.onEndSnimi_VrstaNalogaDelegate Is Nothing) Then
                Me.onEndSnimi_VrstaNalogaDelegate = AddressOf Me.OnEndSnimi_VrstaNaloga
            End If
            If (Me.onSnimi_VrstaNalogaCompletedDelegate Is Nothing) Then
                Me.onSnimi_VrstaNalogaCompletedDelegate = AddressOf Me.OnSnimi_VrstaNalogaCompleted
            End If
            ' Argument order Firma, isNew, DSS here fixes the indices that
            ' OnBeginSnimi_VrstaNaloga reads.
            MyBase.InvokeAsync(Me.onBeginSnimi_VrstaNalogaDelegate, New Object() {Firma, isNew, DSS}, Me.onEndSnimi_VrstaNalogaDelegate, Me.onSnimi_VrstaNalogaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' VN is passed as given together with Firma. The string result is the service's reply, and
        ''' any failure surfaces as an exception.
        ''' </summary>
        Public Function Brisi_VrstaNaloga(ByVal Firma As String, ByVal VN As String) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Brisi_VrstaNaloga
            Return MyBase.Channel.Brisi_VrstaNaloga(Firma, VN)
        End Function
        
        ''' <summary>
        ''' Pair each returned IAsyncResult with EndBrisi_VrstaNaloga.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBrisi_VrstaNaloga(ByVal Firma As String, ByVal VN As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginBrisi_VrstaNaloga
            Return MyBase.Channel.BeginBrisi_VrstaNaloga(Firma, VN, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndBrisi_VrstaNaloga(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndBrisi_VrstaNaloga
            Return MyBase.Channel.EndBrisi_VrstaNaloga(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is Firma and index 1 is VN, matching the two-element array built in
        ''' Brisi_VrstaNalogaAsync.
        ''' </summary>
        Private Function OnBeginBrisi_VrstaNaloga(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Return Me.BeginBrisi_VrstaNaloga(Firma, VN, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the reply at index 0 for Brisi_VrstaNalogaCompletedEventArgs.
        ''' </summary>
        Private Function OnEndBrisi_VrstaNaloga(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndBrisi_VrstaNaloga(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Without a handler the completion, including any error, goes unseen.
        ''' </summary>
        Private Sub OnBrisi_VrstaNalogaCompleted(ByVal state As Object)
            If (Not (Me.Brisi_VrstaNalogaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Brisi_VrstaNalogaCompleted(Me, New Brisi_VrstaNalogaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Sub Brisi_VrstaNalogaAsync(ByVal Firma As String, ByVal VN As String)
            Me.Brisi_VrstaNalogaAsync(Firma, VN, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate caching as the other Async methods; the three fields are set once per
        ''' client instance.
        ''' </summary>
        Public Sub Brisi_VrstaNalogaAsync(ByVal Firma As String, ByVal VN As String, ByVal userState As Object)
            If (Me.onBeginBrisi_VrstaNalogaDelegate Is Nothing) Then
                Me.onBeginBrisi_VrstaNalogaDelegate = AddressOf Me.OnBeginBrisi_VrstaNaloga
            End If
            If (Me.onEndBrisi_VrstaNalogaDelegate Is Nothing) Then
                Me.onEndBrisi_VrstaNalogaDelegate = AddressOf Me.OnEndBrisi_VrstaNaloga
            End If
            If (Me.onBrisi_VrstaNalogaCompletedDelegate Is Nothing) Then
                Me.onBrisi_VrstaNalogaCompletedDelegate = AddressOf Me.OnBrisi_VrstaNalogaCompleted
            End If
            ' A two-element array, because Brisi_VrstaNaloga takes only Firma and VN.
            MyBase.InvokeAsync(Me.onBeginBrisi_VrstaNalogaDelegate, New Object() {Firma, VN}, Me.onEndBrisi_VrstaNalogaDelegate, Me.onBrisi_VrstaNalogaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same shape as Snimi_VrstaNaloga: the three arguments go to the channel unchanged and the
        ''' service's string is returned.
        ''' </summary>
        Public Function Snimi_ObrJed(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Snimi_ObrJed
            Return MyBase.Channel.Snimi_ObrJed(Firma, isNew, DSS)
        End Function
        
        ''' <summary>
        ''' Pair each returned IAsyncResult with EndSnimi_ObrJed to collect the string or rethrown
        ''' error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimi_ObrJed(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginSnimi_ObrJed
            Return MyBase.Channel.BeginSnimi_ObrJed(Firma, isNew, DSS, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimi_ObrJed(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndSnimi_ObrJed
            Return MyBase.Channel.EndSnimi_ObrJed(result)
        End Function
        
        ''' <summary>
        ''' Reads the same three positions that Snimi_ObrJedAsync packs: 0 Firma, 1 isNew, 2 DSS.
        ''' </summary>
        Private Function OnBeginSnimi_ObrJed(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim isNew As Boolean = CType(inValues(1),Boolean)
            Dim DSS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Return Me.BeginSnimi_ObrJed(Firma, isNew, DSS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the reply at index 0 for Snimi_ObrJedCompletedEventArgs.
        ''' </summary>
        Private Function OnEndSnimi_ObrJed(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndSnimi_ObrJed(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Snimi_ObrJedCompleted only if subscribed; otherwise the outcome is dropped.
        ''' </summary>
        Private Sub OnSnimi_ObrJedCompleted(ByVal state As Object)
            If (Not (Me.Snimi_ObrJedCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici).InvokeAsyncCompletedEventArgs)
                RaiseEvent Snimi_ObrJedCompleted(Me, New Snimi_ObrJedCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Sub Snimi_ObrJedAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet)
            Me.Snimi_ObrJedAsync(Firma, isNew, DSS, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on first use, then hands InvokeAsync the packed arguments and
        ''' userState, which returns in e.UserState.
        ''' </summary>
        Public Sub Snimi_ObrJedAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginSnimi_ObrJedDelegate Is Nothing) Then
                Me.onBeginSnimi_ObrJedDelegate = AddressOf Me.OnBeginSnimi_ObrJed
            End If
            If (Me.onEndSnimi_ObrJedDelegate Is Nothing) Then
                Me.onEndSnimi_ObrJedDelegate = AddressOf Me.OnEndSnimi_ObrJed
            End If
            If (Me.onSnimi_ObrJedCompletedDelegate Is Nothing) Then
                Me.onSnimi_ObrJedCompletedDelegate = AddressOf Me.OnSnimi_ObrJedCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSnimi_ObrJedDelegate, New Object() {Firma, isNew, DSS}, Me.onEndSnimi_ObrJedDelegate, Me.onSnimi_ObrJedCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends Firma and ObrJed to the channel and returns the service's reply string; errors
        ''' surface as exceptions.
        ''' </summary>
        Public Function Brisi_ObrJed(ByVal Firma As String, ByVal ObrJed As String) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.Brisi_ObrJed
            Return MyBase.Channel.Brisi_ObrJed(Firma, ObrJed)
        End Function
        
        ''' <summary>
        ''' The IAsyncResult must be passed to EndBrisi_ObrJed to finish the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBrisi_ObrJed(ByVal Firma As String, ByVal ObrJed As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudSifrarnici.ICloudSifrarnici.BeginBrisi_ObrJed
            Return MyBase.Channel.BeginBrisi_ObrJed(Firma, ObrJed, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if the call is still running, then returns the reply or rethrows the failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndBrisi_ObrJed(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudSifrarnici.ICloudSifrarnici.EndBrisi_ObrJed
            Return MyBase.Channel.EndBrisi_ObrJed(result)
        End Function
        
    End Class
    
End Namespace
