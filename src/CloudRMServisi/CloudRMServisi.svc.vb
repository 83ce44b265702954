' Proxy methods on a ClientBase for the ICloudRMServisi contract, which send FirmaID-keyed calls
' over the WCF channel for the Normativi Zag and Sta operations. Each operation has up to three
' call styles. Interface-implementing methods pass a request object straight to MyBase.Channel.
' Public overloads build that request from plain arguments and unpack the response into a return
' value plus ByRef outputs. Event-based ...Async methods hand OnBegin/OnEnd/OnCompleted delegates
' to ClientBase.InvokeAsync, which runs Begin, collects End's results into an Object array and
' raises the matching ...Completed event. Those delegates are cached in instance fields and
' created on first use.
Option Strict Off
Option Explicit On

Imports System.ServiceModel

Namespace CloudRMServisi
Partial Public Class CloudRMServisiClient
    Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi)
    Implements LineWin.CloudRMServisi.ICloudRMServisi
    
    ''' <summary>
    ''' Interface side of the async end call: returns the raw ServisiResponseDT from the channel,
    ''' and any failure of the call is thrown here when the result is collected. The Advanced
    ''' browsable state keeps this overload out of default IntelliSense lists, so callers normally
    ''' see the unpacking overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndPopulateGridNormativiZag(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPopulateGridNormativiZag
        Return MyBase.Channel.EndPopulateGridNormativiZag(result)
    End Function
    
    ''' <summary>
    ''' Unpacking overload for callers using Begin/End directly: the returned DataTable is the
    ''' response's XDT and sOdgovor receives the response text. The extra ByRef parameter is what
    ''' lets it share the name with the interface method, since both otherwise take only the
    ''' IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndPopulateGridNormativiZag(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
        ' Casting Me to the interface makes the call resolve to the interface-implementing member
        ' rather than this overload. That member forwards to the channel.
        Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndPopulateGridNormativiZag(result)
        sOdgovor = retVal.sOdgovor
        Return retVal.XDT
    End Function
    
    ''' <summary>
    ''' Called by InvokeAsync with the array built in PopulateGridNormativiZagAsync, so index 0 must
    ''' be FirmaID and index 1 the Integer ID. If the array order changes, these casts fail or swap
    ''' values.
    ''' </summary>
    Private Function OnBeginPopulateGridNormativiZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim ID As Integer = CType(inValues(1),Integer)
        Return Me.BeginPopulateGridNormativiZag(FirmaID, ID, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Run by InvokeAsync once the operation finishes. Its returned array becomes e.Results in
    ''' OnPopulateGridNormativiZagCompleted, and an exception thrown by the End call is reported
    ''' there through e.Error instead of being raised to the caller.
    ''' </summary>
    Private Function OnEndPopulateGridNormativiZag(ByVal result As System.IAsyncResult) As Object()
        ' GetDefaultValueForInitialization gives default(String), which is Nothing. The End call
        ' below then overwrites it with the response text.
        Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
        Dim retVal As System.Data.DataTable = Me.EndPopulateGridNormativiZag(result, sOdgovor)
        ' Result order is sOdgovor first, then the DataTable. Whatever reads e.Results gets the
        ' values in exactly these positions, so reordering here moves them for every handler.
        Return New Object() {sOdgovor, retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback that InvokeAsync posts back with an InvokeAsyncCompletedEventArgs as
    ''' state. It rewraps the results, error, cancel flag and user state into the operation-specific
    ''' event args.
    ''' </summary>
    Private Sub OnPopulateGridNormativiZagCompleted(ByVal state As Object)
        ' PopulateGridNormativiZagCompletedEvent is the event's hidden backing delegate. When no
        ' handler is attached it is Nothing, and the args are not built at all.
        If (Not (Me.PopulateGridNormativiZagCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
            RaiseEvent PopulateGridNormativiZagCompleted(Me, New PopulateGridNormativiZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Convenience overload with no user state. It passes Nothing, so handlers see e.UserState as
    ''' Nothing.
    ''' </summary>
    Public Overloads Sub PopulateGridNormativiZagAsync(ByVal FirmaID As String, ByVal ID As Integer)
        Me.PopulateGridNormativiZagAsync(FirmaID, ID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based entry point that returns at once; the outcome arrives only through
    ''' PopulateGridNormativiZagCompleted. Example: PopulateGridNormativiZagAsync("F1", 7, tag)
    ''' packs {"F1", 7}, OnBegin unpacks FirmaID "F1" and ID 7, OnEnd yields {sOdgovor, table}, and
    ''' the event carries those with tag as UserState.
    ''' </summary>
    Public Overloads Sub PopulateGridNormativiZagAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
        ' The three delegates are created on the first call and reused by later calls on this
        ' client instance. A single delegate object per operation is therefore shared across all
        ' pending calls.
        If (Me.onBeginPopulateGridNormativiZagDelegate Is Nothing) Then
            Me.onBeginPopulateGridNormativiZagDelegate = AddressOf Me.OnBeginPopulateGridNormativiZag
        End If
        If (Me.onEndPopulateGridNormativiZagDelegate Is Nothing) Then
            Me.onEndPopulateGridNormativiZagDelegate = AddressOf Me.OnEndPopulateGridNormativiZag
        End If
        If (Me.onPopulateGridNormativiZagCompletedDelegate Is Nothing) Then
            Me.onPopulateGridNormativiZagCompletedDelegate = AddressOf Me.OnPopulateGridNormativiZagCompleted
        End If
        ' The Object array is the only route the arguments take to
        ' OnBeginPopulateGridNormativiZag. Its element order is the contract with that method's
        ' index reads.
        Me.InvokeAsync(Me.onBeginPopulateGridNormativiZagDelegate, New Object() {FirmaID, ID}, Me.onEndPopulateGridNormativiZagDelegate, Me.onPopulateGridNormativiZagCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Synchronous interface member: sends the ServisiRequestID message through MyBase.Channel and
    ''' blocks until the ServisiResponseDT comes back.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function PopulateGridNormativiSta(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.PopulateGridNormativiSta
        Return MyBase.Channel.PopulateGridNormativiSta(request)
    End Function
    
    ''' <summary>
    ''' Synchronous convenience call: wraps FirmaID and ID into a ServisiRequestID and returns the
    ''' response's XDT table, with the response text in sOdgovor. Channel or service failures
    ''' surface as exceptions from the interface call, and sOdgovor is left unassigned in that case.
    ''' </summary>
    Public Function PopulateGridNormativiSta(ByVal FirmaID As String, ByVal ID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
        ' A new request object is built for each call, so no request state carries over between
        ' calls.
        Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
        inValue.FirmaID = FirmaID
        inValue.ID = ID
        Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).PopulateGridNormativiSta(inValue)
        sOdgovor = retVal.sOdgovor
        Return retVal.XDT
    End Function
    
    ''' <summary>
    ''' Starts the Sta request on the channel without waiting. The returned IAsyncResult must later
    ''' be passed to EndPopulateGridNormativiSta to obtain the response or its exception.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginPopulateGridNormativiSta(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPopulateGridNormativiSta
        Return MyBase.Channel.BeginPopulateGridNormativiSta(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Plain-argument Begin overload used by OnBeginPopulateGridNormativiSta. It builds the same
    ''' ServisiRequestID as the synchronous overload, so both paths send identical messages.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginPopulateGridNormativiSta(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
        inValue.FirmaID = FirmaID
        inValue.ID = ID
        Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPopulateGridNormativiSta(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes a BeginPopulateGridNormativiSta call on the channel. The result passed in must
    ''' come from that Begin call on this client.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndPopulateGridNormativiSta(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPopulateGridNormativiSta
        Return MyBase.Channel.EndPopulateGridNormativiSta(result)
    End Function
    
    ''' <summary>
    ''' Unpacks an asynchronous Sta response the same way the synchronous overload does: the table
    ''' is returned and the text goes to sOdgovor.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndPopulateGridNormativiSta(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
        Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndPopulateGridNormativiSta(result)
        sOdgovor = retVal.sOdgovor
        Return retVal.XDT
    End Function
    
    ''' <summary>
    ''' Index 0 is FirmaID and index 1 is ID, matching the array built in
    ''' PopulateGridNormativiStaAsync.
    ''' </summary>
    Private Function OnBeginPopulateGridNormativiSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim ID As Integer = CType(inValues(1),Integer)
        Return Me.BeginPopulateGridNormativiSta(FirmaID, ID, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns {sOdgovor, table} in the same order as the Zag variant, so handlers for both events
    ''' can read the results by the same positions.
    ''' </summary>
    Private Function OnEndPopulateGridNormativiSta(ByVal result As System.IAsyncResult) As Object()
        Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
        Dim retVal As System.Data.DataTable = Me.EndPopulateGridNormativiSta(result, sOdgovor)
        Return New Object() {sOdgovor, retVal}
    End Function
    
    ''' <summary>
    ''' Raised only when a handler is attached. On failure, e.Error is set and the results come from
    ''' OnEndPopulateGridNormativiSta only if it completed.
    ''' </summary>
    Private Sub OnPopulateGridNormativiStaCompleted(ByVal state As Object)
        If (Not (Me.PopulateGridNormativiStaCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
            RaiseEvent PopulateGridNormativiStaCompleted(Me, New PopulateGridNormativiStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without user state; it forwards Nothing as userState.
    ''' </summary>
    Public Overloads Sub PopulateGridNormativiStaAsync(ByVal FirmaID As String, ByVal ID As Integer)
        Me.PopulateGridNormativiStaAsync(FirmaID, ID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy-delegate and InvokeAsync pattern as the Zag variant, using the Sta delegates and
    ''' event.
    ''' </summary>
    Public Overloads Sub PopulateGridNormativiStaAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
        If (Me.onBeginPopulateGridNormativiStaDelegate Is Nothing) Then
            Me.onBeginPopulateGridNormativiStaDelegate = AddressOf Me.OnBeginPopulateGridNormativiSta
        End If
        If (Me.onEndPopulateGridNormativiStaDelegate Is Nothing) Then
            Me.onEndPopulateGridNormativiStaDelegate = AddressOf Me.OnEndPopulateGridNormativiSta
        End If
        If (Me.onPopulateGridNormativiStaCompletedDelegate Is Nothing) Then
            Me.onPopulateGridNormativiStaCompletedDelegate = AddressOf Me.OnPopulateGridNormativiStaCompleted
        End If
        Me.InvokeAsync(Me.onBeginPopulateGridNormativiStaDelegate, New Object() {FirmaID, ID}, Me.onEndPopulateGridNormativiStaDelegate, Me.onPopulateGridNormativiStaCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' DeleteZagNorm takes plain parameters in the contract itself, so no request wrapper is built.
    ''' The returned String is whatever the service sends back.
    ''' </summary>
    Public Function DeleteZagNorm(ByVal FirmaID As String, ByVal id As Integer) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.DeleteZagNorm
        Return MyBase.Channel.DeleteZagNorm(FirmaID, id)
    End Function
    
    ''' <summary>
    ''' Starts DeleteZagNorm on the channel. The FirmaID and id arguments go straight through
    ''' without any message object.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginDeleteZagNorm(ByVal FirmaID As String, ByVal id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginDeleteZagNorm
        Return MyBase.Channel.BeginDeleteZagNorm(FirmaID, id, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Collects the String result of a BeginDeleteZagNorm call, and rethrows any failure of that
    ''' call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndDeleteZagNorm(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.EndDeleteZagNorm
        Return MyBase.Channel.EndDeleteZagNorm(result)
    End Function
    
    ''' <summary>
    ''' The array from DeleteZagNormAsync holds FirmaID at index 0 and the Integer id at index 1.
    ''' </summary>
    Private Function OnBeginDeleteZagNorm(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim id As Integer = CType(inValues(1),Integer)
        Return Me.BeginDeleteZagNorm(FirmaID, id, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The single-element array means e.Results(0) holds the service's String reply.
    ''' </summary>
    Private Function OnEndDeleteZagNorm(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndDeleteZagNorm(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Wraps InvokeAsync's completion state into DeleteZagNormCompletedEventArgs, carrying the
    ''' one-element results array, any error, the cancel flag and the user state.
    ''' </summary>
    Private Sub OnDeleteZagNormCompleted(ByVal state As Object)
        If (Not (Me.DeleteZagNormCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
            RaiseEvent DeleteZagNormCompleted(Me, New DeleteZagNormCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub DeleteZagNormAsync(ByVal FirmaID As String, ByVal id As Integer)
        Me.DeleteZagNormAsync(FirmaID, id, Nothing)
    End Sub
    
    ''' <summary>
    ''' Fire-and-notify delete: it returns immediately, and the String reply or error arrives
    ''' through DeleteZagNormCompleted.
    ''' </summary>
    Public Overloads Sub DeleteZagNormAsync(ByVal FirmaID As String, ByVal id As Integer, ByVal userState As Object)
        If (Me.onBeginDeleteZagNormDelegate Is Nothing) Then
            Me.onBeginDeleteZagNormDelegate = AddressOf Me.OnBeginDeleteZagNorm
        End If
        If (Me.onEndDeleteZagNormDelegate Is Nothing) Then
            Me.onEndDeleteZagNormDelegate = AddressOf Me.OnEndDeleteZagNorm
        End If
        If (Me.onDeleteZagNormCompletedDelegate Is Nothing) Then
            Me.onDeleteZagNormCompletedDelegate = AddressOf Me.OnDeleteZagNormCompleted
        End If
        Me.InvokeAsync(Me.onBeginDeleteZagNormDelegate, New Object() {FirmaID, id}, Me.onEndDeleteZagNormDelegate, Me.onDeleteZagNormCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface member for the Sta delete. It takes a ServisiRequest2 holding FirmaID and xNiz and
    ''' returns a DeleteStaNormResponse.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function DeleteStaNorm(ByVal request As LineWin.CloudRMServisi.ServisiRequest2) As LineWin.CloudRMServisi.DeleteStaNormResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.DeleteStaNorm
        Return MyBase.Channel.DeleteStaNorm(request)
    End Function
    
    ''' <summary>
    ''' The convenience form is a Sub. The DeleteStaNormResponse from the interface call is not
    ''' read, so a caller learns of failure only through an exception.
    ''' </summary>
    Public Sub DeleteStaNorm(ByVal FirmaID As String, ByVal xNiz As String)
        Dim inValue As LineWin.CloudRMServisi.ServisiRequest2 = New LineWin.CloudRMServisi.ServisiRequest2()
        inValue.FirmaID = FirmaID
        inValue.xNiz = xNiz
        ' The response object returned here is discarded.
        CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).DeleteStaNorm(inValue)
    End Sub
    
    ''' <summary>
    ''' Asynchronous start of the Sta delete, taking the prebuilt ServisiRequest2.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginDeleteStaNorm(ByVal request As LineWin.CloudRMServisi.ServisiRequest2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginDeleteStaNorm
        Return MyBase.Channel.BeginDeleteStaNorm(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the ServisiRequest2 from FirmaID and xNiz for callers and for OnBeginDeleteStaNorm.
    ''' xNiz is passed through unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginDeleteStaNorm(ByVal FirmaID As String, ByVal xNiz As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As LineWin.CloudRMServisi.ServisiRequest2 = New LineWin.CloudRMServisi.ServisiRequest2()
        inValue.FirmaID = FirmaID
        inValue.xNiz = xNiz
        Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginDeleteStaNorm(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' This member is named differently from the contract method. The Sub EndDeleteStaNorm below
    ''' has the same single IAsyncResult parameter, and VB cannot overload on return type alone; the
    ''' Implements clause still binds this function to the contract's EndDeleteStaNorm.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CloudRMServisi_ICloudRMServisi_EndDeleteStaNorm(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.DeleteStaNormResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.EndDeleteStaNorm
        Return MyBase.Channel.EndDeleteStaNorm(result)
    End Function
    
    ''' <summary>
    ''' Completes the async delete and drops the response. It is used by OnEndDeleteStaNorm and by
    ''' direct Begin/End callers.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Sub EndDeleteStaNorm(ByVal result As System.IAsyncResult)
        ' The interface cast reaches CloudRMServisi_ICloudRMServisi_EndDeleteStaNorm through its
        ' Implements binding.
        CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndDeleteStaNorm(result)
    End Sub
    
    ''' <summary>
    ''' The array from DeleteStaNormAsync has two Strings: FirmaID at index 0 and xNiz at index 1.
    ''' </summary>
    Private Function OnBeginDeleteStaNorm(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim xNiz As String = CType(inValues(1),String)
        Return Me.BeginDeleteStaNorm(FirmaID, xNiz, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The End call still runs so that any exception from the operation is captured by InvokeAsync.
    ''' There are no values to pass on.
    ''' </summary>
    Private Function OnEndDeleteStaNorm(ByVal result As System.IAsyncResult) As Object()
        Me.EndDeleteStaNorm(result)
        ' Returning Nothing means e.Results is Nothing in the completion handler, which is why
        ' that handler does not read it.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' DeleteStaNormCompleted carries no operation results, so a plain AsyncCompletedEventArgs with
    ''' only error, cancel flag and user state is enough.
    ''' </summary>
    Private Sub OnDeleteStaNormCompleted(ByVal state As Object)
        If (Not (Me.DeleteStaNormCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
            RaiseEvent DeleteStaNormCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub DeleteStaNormAsync(ByVal FirmaID As String, ByVal xNiz As String)
        Me.DeleteStaNormAsync(FirmaID, xNiz, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the Sta delete asynchronously. Handlers learn only of success, error or cancellation,
    ''' because no response data is passed on.
    ''' </summary>
    Public Overloads Sub DeleteStaNormAsync(ByVal FirmaID As String, ByVal xNiz As String, ByVal userState As Object)
        If (Me.onBeginDeleteStaNormDelegate Is Nothing) Then
            Me.onBeginDeleteStaNormDelegate = AddressOf Me.OnBeginDeleteStaNorm
        End If
        If (Me.onEndDeleteStaNormDelegate Is Nothing) Then
            Me.onEndDeleteStaNormDelegate = AddressOf Me.OnEndDeleteStaNorm
        End If
        If (Me.onDeleteStaNormCompletedDelegate Is Nothing) Then
            Me.onDeleteStaNormCompletedDelegate = AddressOf Me.OnDeleteStaNormCompleted
        End If
        Me.InvokeAsync(Me.onBeginDeleteStaNormDelegate, New Object() {FirmaID, xNiz}, Me.onEndDeleteStaNormDelegate, Me.onDeleteStaNormCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Interface member for saving Zag data. It sends a SnimiZagRequest and returns a SnimiResponse
    ''' carrying newID, oldID and sOdgovor.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function SnimiZagNormativi(ByVal request As LineWin.CloudRMServisi.SnimiZagRequest) As LineWin.CloudRMServisi.SnimiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.SnimiZagNormativi
        Return MyBase.Channel.SnimiZagNormativi(request)
    End Function
    
    ''' <summary>
    ''' Synchronous save. FirmaID, Tip, isNew and the xDT table are packed into one request; the
    ''' response's newID becomes the return value, and oldID and sOdgovor are returned through
    ''' ByRef. Example: a response with newID 15 and oldID 3 returns 15 and sets oldID to 3.
    ''' </summary>
    Public Function SnimiZagNormativi(ByVal FirmaID As String, ByVal Tip As Byte, ByVal isNew As Boolean, ByVal xDT As System.Data.DataTable, <System.Runtime.InteropServices.OutAttribute()> ByRef oldID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As Integer
        Dim inValue As LineWin.CloudRMServisi.SnimiZagRequest = New LineWin.CloudRMServisi.SnimiZagRequest()
        inValue.FirmaID = FirmaID
        inValue.Tip = Tip
        inValue.isNew = isNew
        inValue.xDT = xDT
        ' Routed through the interface cast so the overload with the request parameter is chosen,
        ' and that one talks to the channel.
        Dim retVal As LineWin.CloudRMServisi.SnimiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).SnimiZagNormativi(inValue)
        ' Outputs are assigned only after a successful reply. If the call throws, oldID and
        ' sOdgovor keep the caller's values.
        oldID = retVal.oldID
        sOdgovor = retVal.sOdgovor
        Return retVal.newID
    End Function
    
    ''' <summary>
    ''' Begins the Zag save on the channel with a ready-made SnimiZagRequest.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginSnimiZagNormativi(ByVal request As LineWin.CloudRMServisi.SnimiZagRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginSnimiZagNormativi
        Return MyBase.Channel.BeginSnimiZagNormativi(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the same four-field SnimiZagRequest as the synchronous overload before starting the
    ''' call, so the two paths send identical messages.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginSnimiZagNormativi(ByVal FirmaID As String, ByVal Tip As Byte, ByVal isNew As Boolean, ByVal xDT As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As LineWin.CloudRMServisi.SnimiZagRequest = New LineWin.CloudRMServisi.SnimiZagRequest()
        inValue.FirmaID = FirmaID
        inValue.Tip = Tip
        inValue.isNew = isNew
        inValue.xDT = xDT
        Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginSnimiZagNormativi(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the raw SnimiResponse of a started save, or rethrows its failure.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndSnimiZagNormativi(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.SnimiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.EndSnimiZagNormativi
        Return MyBase.Channel.EndSnimiZagNormativi(result)
    End Function
    
    ''' <summary>
    ''' Splits the async SnimiResponse the same way as the synchronous overload: newID is returned,
    ''' and oldID and sOdgovor come back through ByRef.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndSnimiZagNormativi(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef oldID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As Integer
        Dim retVal As LineWin.CloudRMServisi.SnimiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndSnimiZagNormativi(result)
        oldID = retVal.oldID
        sOdgovor = retVal.sOdgovor
        Return retVal.newID
    End Function
    
    ''' <summary>
    ''' Reads the four values in the order SnimiZagNormativiAsync packs them: FirmaID, Tip, isNew,
    ''' xDT.
    ''' </summary>
    Private Function OnBeginSnimiZagNormativi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        ' Tip arrives boxed as a Byte from the Async overload, so this unboxing cast keeps the 0
        ' to 255 range.
        Dim Tip As Byte = CType(inValues(1),Byte)
        Dim isNew As Boolean = CType(inValues(2),Boolean)
        ' The DataTable reference itself is passed on; the array holds the same object the caller
        ' supplied.
        Dim xDT As System.Data.DataTable = CType(inValues(3),System.Data.DataTable)
        Return Me.BeginSnimiZagNormativi(FirmaID, Tip, isNew, xDT, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Both ByRef targets start at their type defaults, 0 and Nothing, and are overwritten by the
    ''' End call when it succeeds.
    ''' </summary>
    Private Function OnEndSnimiZagNormativi(ByVal result As System.IAsyncResult) As Object()
        Dim oldID As Integer = Me.GetDefaultValueForInitialization(Of Integer)
        Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
        Dim retVal As Integer = Me.EndSnimiZagNormativi(result, oldID, sOdgovor)
        ' The results order is oldID, sOdgovor, then newID last. Example: newID 15, oldID 3 and
        ' text "x" give e.Results = {3, "x", 15}.
        Return New Object() {oldID, sOdgovor, retVal}
    End Function
    
    ''' <summary>
    ''' Hands the three-element results array, together with the error, cancel flag and user state,
    ''' to SnimiZagNormativiCompletedEventArgs. This happens only when a handler is attached.
    ''' </summary>
    Private Sub OnSnimiZagNormativiCompleted(ByVal state As Object)
        If (Not (Me.SnimiZagNormativiCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
            RaiseEvent SnimiZagNormativiCompleted(Me, New SnimiZagNormativiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards to the full overload with a Nothing userState.
    ''' </summary>
    Public Overloads Sub SnimiZagNormativiAsync(ByVal FirmaID As String, ByVal Tip As Byte, ByVal isNew As Boolean, ByVal xDT As System.Data.DataTable)
        Me.SnimiZagNormativiAsync(FirmaID, Tip, isNew, xDT, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous Zag save. It returns at once, and the IDs and text reach handlers through
    ''' SnimiZagNormativiCompleted.
    ''' </summary>
    Public Overloads Sub SnimiZagNormativiAsync(ByVal FirmaID As String, ByVal Tip As Byte, ByVal isNew As Boolean, ByVal xDT As System.Data.DataTable, ByVal userState As Object)
        If (Me.onBeginSnimiZagNormativiDelegate Is Nothing) Then
            Me.onBeginSnimiZagNormativiDelegate = AddressOf Me.OnBeginSnimiZagNormativi
        End If
        If (Me.onEndSnimiZagNormativiDelegate Is Nothing) Then
            Me.onEndSnimiZagNormativiDelegate = AddressOf Me.OnEndSnimiZagNormativi
        End If
        If (Me.onSnimiZagNormativiCompletedDelegate Is Nothing) Then
            Me.onSnimiZagNormativiCompletedDelegate = AddressOf Me.OnSnimiZagNormativiCompleted
        End If
        ' The packing order FirmaID, Tip, isNew, xDT must match the indices read in
        ' OnBeginSnimiZagNormativi.
        Me.InvokeAsync(Me.onBeginSnimiZagNormativiDelegate, New Object() {FirmaID, Tip, isNew, xDT}, Me.onEndSnimiZagNormativiDelegate, Me.onSnimiZagNormativiCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' The Sta save reuses the SnimiZagRequest and SnimiResponse types, so it sends and receives
    ''' the same fields as the Zag save but through the SnimiStaNormativi operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function SnimiStaNormativi(ByVal request As LineWin.CloudRMServisi.SnimiZagRequest) As LineWin.CloudRMServisi.SnimiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.SnimiStaNormativi
        Return MyBase.Channel.SnimiStaNormativi(request)
    End Function
    
    ''' <summary>
    ''' Synchronous Sta save: returns newID and sets oldID and sOdgovor from the response, exactly
    ''' as SnimiZagNormativi does.
    ''' </summary>
    Public Function SnimiStaNormativi(ByVal FirmaID As String, ByVal Tip As Byte, ByVal isNew As Boolean, ByVal xDT As System.Data.DataTable, <System.Runtime.InteropServices.OutAttribute()> ByRef oldID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As Integer
        Dim inValue As LineWin.CloudRMServisi.SnimiZagRequest = New LineWin.CloudRMServisi.SnimiZagRequest()
        inValue.FirmaID = FirmaID
        inValue.Tip = Tip
        inValue.isNew = isNew
        inValue.xDT = xDT
        ' Dispatched via the interface to the channel's SnimiStaNormativi. Only the called
        ' operation differs from the Zag path.
        Dim retVal As LineWin.CloudRMServisi.SnimiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).SnimiStaNormativi(inValue)
        oldID = retVal.oldID
        sOdgovor = retVal.sOdgovor
        Return retVal.newID
    End Function
    
    ''' <summary>
    ''' Starts the Sta save on the channel from a prebuilt request.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginSnimiStaNormativi(ByVal request As LineWin.CloudRMServisi.SnimiZagRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginSnimiStaNormativi
        Return MyBase.Channel.BeginSnimiStaNormativi(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Plain-argument Begin overload that OnBeginSnimiStaNormativi relies on. It builds a fresh
    ''' SnimiZagRequest for each call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginSnimiStaNormativi(ByVal FirmaID As String, ByVal Tip As Byte, ByVal isNew As Boolean, ByVal xDT As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As LineWin.CloudRMServisi.SnimiZagRequest = New LineWin.CloudRMServisi.SnimiZagRequest()
        inValue.FirmaID = FirmaID
        inValue.Tip = Tip
        inValue.isNew = isNew
        inValue.xDT = xDT
        Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginSnimiStaNormativi(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Collects the raw SnimiResponse of a started Sta save, or rethrows its failure.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndSnimiStaNormativi(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.SnimiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.EndSnimiStaNormativi
        Return MyBase.Channel.EndSnimiStaNormativi(result)
    End Function
    
    ''' <summary>
    ''' Unpacks the async Sta save response into the return value (newID) and the ByRef oldID and
    ''' sOdgovor.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndSnimiStaNormativi(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef oldID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As Integer
        Dim retVal As LineWin.CloudRMServisi.SnimiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndSnimiStaNormativi(result)
        oldID = retVal.oldID
        sOdgovor = retVal.sOdgovor
        Return retVal.newID
    End Function
    
    ''' <summary>
    ''' The indices 0 to 3 match the array packed by SnimiStaNormativiAsync.
    ''' </summary>
    Private Function OnBeginSnimiStaNormativi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim Tip As Byte = CType(inValues(1),Byte)
        Dim isNew As Boolean = CType(inValues(2),Boolean)
        Dim xDT As System.Data.DataTable = CType(inValues(3),System.Data.DataTable)
        Return Me.BeginSnimiStaNormativi(FirmaID, Tip, isNew, xDT, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Produces {oldID, sOdgovor, newID}, the same layout as the Zag save, so result positions are
    ''' consistent between the two events.
    ''' </summary>
    Private Function OnEndSnimiStaNormativi(ByVal result As System.IAsyncResult) As Object()
        Dim oldID As Integer = Me.GetDefaultValueForInitialization(Of Integer)
        Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
        Dim retVal As Integer = Me.EndSnimiStaNormativi(result, oldID, sOdgovor)
        Return New Object() {oldID, sOdgovor, retVal}
    End Function
    
    ''' <summary>
    ''' Builds SnimiStaNormativiCompletedEventArgs from InvokeAsync's state, and only when a handler
    ''' is attached.
    ''' </summary>
    Private Sub OnSnimiStaNormativiCompleted(ByVal state As Object)
        If (Not (Me.SnimiStaNormativiCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
            RaiseEvent SnimiStaNormativiCompleted(Me, New SnimiStaNormativiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload with no user state; it forwards Nothing.
    ''' </summary>
    Public Overloads Sub SnimiStaNormativiAsync(ByVal FirmaID As String, ByVal Tip As Byte, ByVal isNew As Boolean, ByVal xDT As System.Data.DataTable)
        Me.SnimiStaNormativiAsync(FirmaID, Tip, isNew, xDT, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous Sta save using its own cached delegates, so it runs independently of the Zag
    ''' save's delegates and event.
    ''' </summary>
    Public Overloads Sub SnimiStaNormativiAsync(ByVal FirmaID As String, ByVal Tip As Byte, ByVal isNew As Boolean, ByVal xDT As System.Data.DataTable, ByVal userState As Object)
        If (Me.onBeginSnimiStaNormativiDelegate Is Nothing) Then
            Me.onBeginSnimiStaNormativiDelegate = AddressOf Me.OnBeginSnimiStaNormativi
        End If
        If (Me.onEndSnimiStaNormativiDelegate Is Nothing) Then
            Me.onEndSnimiStaNormativiDelegate = AddressOf Me.OnEndSnimiStaNormativi
        End If
        If (Me.onSnimiStaNormativiCompletedDelegate Is Nothing) Then
            Me.onSnimiStaNormativiCompletedDelegate = AddressOf Me.OnSnimiStaNormativiCompleted
        End If
        ' The argument array order here is what OnBeginSnimiStaNormativi unpacks by index.
        Me.InvokeAsync(Me.onBeginSnimiStaNormativiDelegate, New Object() {FirmaID, Tip, isNew, xDT}, Me.onEndSnimiStaNormativiDelegate, Me.onSnimiStaNormativiCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Takes stariID and noviZagID as plain contract parameters and returns the service's String
    ''' reply directly, with no request or response wrapper.
    ''' </summary>
    Public Function SnimiStaNormativiPrekoCopy(ByVal FirmaID As String, ByVal stariID As Integer, ByVal noviZagID As Integer) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.SnimiStaNormativiPrekoCopy
        Return MyBase.Channel.SnimiStaNormativiPrekoCopy(FirmaID, stariID, noviZagID)
    End Function
    
    ''' <summary>
    ''' Starts the copy operation on the channel, passing the three arguments straight through.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function BeginSnimiStaNormativiPrekoCopy(ByVal FirmaID As String, ByVal stariID As Integer, ByVal noviZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginSnimiStaNormativiPrekoCopy
        Return MyBase.Channel.BeginSnimiStaNormativiPrekoCopy(FirmaID, stariID, noviZagID, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the String reply of a started copy, or rethrows its failure.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function EndSnimiStaNormativiPrekoCopy(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.EndSnimiStaNormativiPrekoCopy
        Return MyBase.Channel.EndSnimiStaNormativiPrekoCopy(result)
    End Function
    
    ''' <summary>
    ''' Index 0 is FirmaID, index 1 is stariID and index 2 is noviZagID; swapping the two Integers
    ''' would send the IDs in the wrong roles.
    ''' </summary>
    Private Function OnBeginSnimiStaNormativiPrekoCopy(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim stariID As Integer = CType(inValues(1),Integer)
        Dim noviZagID As Integer = CType(inValues(2),Integer)
        Return Me.BeginSnimiStaNormativiPrekoCopy(FirmaID, stariID, noviZagID, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the String reply as the single element of e.Results.
    ''' </summary>
    Private Function OnEndSnimiStaNormativiPrekoCopy(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndSnimiStaNormativiPrekoCopy(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises SnimiStaNormativiPrekoCopyCompleted only when a handler exists, carrying the
    ''' one-element results array, error, cancel flag and user state.
    ''' </summary>
    Private Sub OnSnimiStaNormativiPrekoCopyCompleted(ByVal state As Object)
        If (Not (Me.SnimiStaNormativiPrekoCopyCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
            RaiseEvent SnimiStaNormativiPrekoCopyCompleted(Me, New SnimiStaNormativiPrekoCopyCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as the user state to the four-argument
    ''' SnimiStaNormativiPrekoCopyAsync.
    ''' </summary>
    Public Overloads Sub SnimiStaNormativiPrekoCopyAsync(ByVal FirmaID As String, ByVal stariID As Integer, ByVal noviZagID As Integer)
        Me.SnimiStaNormativiPrekoCopyAsync(FirmaID, stariID, noviZagID, Nothing)
    End Sub
    
End Class
End Namespace
