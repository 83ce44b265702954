' Client-side proxy methods for the LoadZagNormativi, LoadStaNormativi,
' Rascjep_PopulateGridManuelni, Normativi_TipviZaMRU, Rascjep_PoPrijenosnici and
' Rascjep_OstaliPoDefiniciji service operations, built on WCF ClientBase. Each operation comes in
' up to four layers: a request-object method that implements the contract and forwards to
' MyBase.Channel, an unwrapped overload that packs plain arguments into the request object and
' splits the response into a return value plus a ByRef out value, a Begin/End pair in the
' IAsyncResult pattern, and an event-based Async method. The event path runs Async, then
' InvokeAsync, then an OnBegin adapter that reads the argument array by position, then Begin and
' End, then an OnEnd adapter that packs the results into an object array, and finally an
' OnCompleted handler that raises the matching Completed event. Delegates for that path are
' created lazily and cached in instance fields, so every call of one operation on a client reuses
' them.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.ServiceModel


Namespace CloudRMServisi
    
    Partial Public Class CloudRMServisiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi)
        Implements LineWin.CloudRMServisi.ICloudRMServisi
        
        ''' <summary>
        ''' Starts the event-based SnimiStaNormativiPrekoCopy call and returns at once; the outcome
        ''' arrives later through the completion delegate. The three delegates are created only on
        ''' the first call and cached in fields, so later calls on the same client reuse them
        ''' instead of allocating new ones.
        ''' </summary>
        Public Overloads Sub SnimiStaNormativiPrekoCopyAsync(ByVal FirmaID As String, ByVal stariID As Integer, ByVal noviZagID As Integer, ByVal userState As Object)
            If (Me.onBeginSnimiStaNormativiPrekoCopyDelegate Is Nothing) Then
                Me.onBeginSnimiStaNormativiPrekoCopyDelegate = AddressOf Me.OnBeginSnimiStaNormativiPrekoCopy
            End If
            If (Me.onEndSnimiStaNormativiPrekoCopyDelegate Is Nothing) Then
                Me.onEndSnimiStaNormativiPrekoCopyDelegate = AddressOf Me.OnEndSnimiStaNormativiPrekoCopy
            End If
            If (Me.onSnimiStaNormativiPrekoCopyCompletedDelegate Is Nothing) Then
                Me.onSnimiStaNormativiPrekoCopyCompletedDelegate = AddressOf Me.OnSnimiStaNormativiPrekoCopyCompleted
            End If
            ' InvokeAsync hands this object array unchanged to the begin delegate, so the element
            ' order FirmaID, stariID, noviZagID is the order that delegate receives; userState is
            ' carried through to the completion arguments so a caller can tell overlapping calls
            ' apart.
            MyBase.InvokeAsync(Me.onBeginSnimiStaNormativiPrekoCopyDelegate, New Object() {FirmaID, stariID, noviZagID}, Me.onEndSnimiStaNormativiPrekoCopyDelegate, Me.onSnimiStaNormativiPrekoCopyCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request-object form that implements the service contract; it adds nothing and sends the
        ''' request straight over MyBase.Channel. EditorBrowsable Advanced hides it from default
        ''' IntelliSense listings, so callers normally see the unwrapped overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadZagNormativi(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.LoadZagNormativi
            Return MyBase.Channel.LoadZagNormativi(request)
        End Function
        
        ''' <summary>
        ''' Blocking convenience overload: it waits for the reply, returns the table and passes the
        ''' service's reply text out through sOdgovor. Example: LoadZagNormativi("F", 7, s) sends a
        ''' ServisiRequestID with FirmaID "F" and ID 7, then sets s from the response's sOdgovor and
        ''' returns its XDT.
        ''' </summary>
        Public Function LoadZagNormativi(ByVal FirmaID As String, ByVal ID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            ' The cast to the contract interface dispatches to the request-object method that
            ' implements it, which is the member that forwards to the channel.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).LoadZagNormativi(inValue)
            ' The out value is set before returning, so it holds the reply text even when XDT is
            ' Nothing.
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking; the returned IAsyncResult has to be passed to
        ''' EndLoadZagNormativi on this same client to collect the response or any error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLoadZagNormativi(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginLoadZagNormativi
            Return MyBase.Channel.BeginLoadZagNormativi(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unwrapped Begin overload used by OnBeginLoadZagNormativi; it builds the request exactly
        ''' as the blocking overload does, so both paths send identical requests for the same
        ''' arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLoadZagNormativi(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginLoadZagNormativi(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by either BeginLoadZagNormativi overload; it waits if the call
        ''' is still running, and a service or communication error is thrown from here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLoadZagNormativi(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndLoadZagNormativi
            Return MyBase.Channel.EndLoadZagNormativi(result)
        End Function
        
        ''' <summary>
        ''' Splits the End result the same way the blocking overload does: reply text into sOdgovor,
        ''' table as the return value.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLoadZagNormativi(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndLoadZagNormativi(result)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Begin adapter for InvokeAsync: inValues is the array built in LoadZagNormativiAsync,
        ''' read by position, with index 0 as FirmaID and index 1 as ID. An element of another type
        ''' fails the CType cast with InvalidCastException, while a Nothing at index 1 converts to
        ''' 0.
        ''' </summary>
        Private Function OnBeginLoadZagNormativi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginLoadZagNormativi(FirmaID, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End adapter for InvokeAsync. A local has to be assigned before being passed ByRef, and
        ''' GetDefaultValueForInitialization supplies the type's default, Nothing for String, until
        ''' EndLoadZagNormativi overwrites it.
        ''' </summary>
        Private Function OnEndLoadZagNormativi(ByVal result As System.IAsyncResult) As Object()
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndLoadZagNormativi(result, sOdgovor)
            ' Result layout is reply text at index 0 and DataTable at index 1; InvokeAsync stores
            ' this array as Results of the completion arguments, so reordering it changes what
            ' each index holds for the event args.
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes and receives its InvokeAsyncCompletedEventArgs as state.
        ''' LoadZagNormativiCompletedEvent is the backing field VB generates for the event, and
        ''' checking it for Nothing skips building arguments when no handler is attached.
        ''' </summary>
        Private Sub OnLoadZagNormativiCompleted(ByVal state As Object)
            If (Not (Me.LoadZagNormativiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged into the
                ' operation-specific arguments; when the End call threw, the exception travels in
                ' Error instead of being raised here.
                RaiseEvent LoadZagNormativiCompleted(Me, New LineWin.CloudRMServisi.LoadZagNormativiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shortcut without user state; it passes Nothing, so handlers see a Nothing UserState.
        ''' </summary>
        Public Overloads Sub LoadZagNormativiAsync(ByVal FirmaID As String, ByVal ID As Integer)
            Me.LoadZagNormativiAsync(FirmaID, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start that returns immediately and reports through
        ''' LoadZagNormativiCompleted. InvokeAsync posts the completion through the synchronization
        ''' context current when it was called, so a caller on a UI thread receives the event on
        ''' that thread.
        ''' </summary>
        Public Overloads Sub LoadZagNormativiAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
            ' Each delegate is built once per client instance and reused by every later call of
            ' this operation.
            If (Me.onBeginLoadZagNormativiDelegate Is Nothing) Then
                Me.onBeginLoadZagNormativiDelegate = AddressOf Me.OnBeginLoadZagNormativi
            End If
            If (Me.onEndLoadZagNormativiDelegate Is Nothing) Then
                Me.onEndLoadZagNormativiDelegate = AddressOf Me.OnEndLoadZagNormativi
            End If
            If (Me.onLoadZagNormativiCompletedDelegate Is Nothing) Then
                Me.onLoadZagNormativiCompletedDelegate = AddressOf Me.OnLoadZagNormativiCompleted
            End If
            ' The array holds FirmaID then ID, the order OnBeginLoadZagNormativi reads them; a
            ' change here has to be mirrored there.
            MyBase.InvokeAsync(Me.onBeginLoadZagNormativiDelegate, New Object() {FirmaID, ID}, Me.onEndLoadZagNormativiDelegate, Me.onLoadZagNormativiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same layered shape as LoadZagNormativi, for LoadStaNormativi; this member implements the
        ''' contract and forwards to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadStaNormativi(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.LoadStaNormativi
            Return MyBase.Channel.LoadStaNormativi(request)
        End Function
        
        ''' <summary>
        ''' Blocking overload returning XDT from the response and handing sOdgovor back through the
        ''' ByRef argument. Example: ("F", 3, s) sends a ServisiRequestID with FirmaID "F" and ID 3.
        ''' </summary>
        Public Function LoadStaNormativi(ByVal FirmaID As String, ByVal ID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            ' Goes through the contract interface so the call lands on the Implements member that
            ' talks to the channel.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).LoadStaNormativi(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLoadStaNormativi(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginLoadStaNormativi
            Return MyBase.Channel.BeginLoadStaNormativi(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the request exactly as the blocking overload does; OnBeginLoadStaNormativi uses
        ''' it for the event path.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLoadStaNormativi(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginLoadStaNormativi(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLoadStaNormativi(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndLoadStaNormativi
            Return MyBase.Channel.EndLoadStaNormativi(result)
        End Function
        
        ''' <summary>
        ''' Needs an IAsyncResult produced by a BeginLoadStaNormativi call on this client; errors
        ''' from the call are thrown here, and on success sOdgovor and the table are split out.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLoadStaNormativi(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndLoadStaNormativi(result)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Reads index 0 as FirmaID and index 1 as ID, matching the array built in
        ''' LoadStaNormativiAsync.
        ''' </summary>
        Private Function OnBeginLoadStaNormativi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginLoadStaNormativi(FirmaID, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sOdgovor starts as Nothing and is filled by the End call; the packed order, reply text
        ''' then table, becomes the order of Results in the completion arguments.
        ''' </summary>
        Private Function OnEndLoadStaNormativi(ByVal result As System.IAsyncResult) As Object()
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndLoadStaNormativi(result, sOdgovor)
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises LoadStaNormativiCompleted only when a handler is attached; state is the
        ''' InvokeAsyncCompletedEventArgs that InvokeAsync passes in.
        ''' </summary>
        Private Sub OnLoadStaNormativiCompleted(ByVal state As Object)
            If (Not (Me.LoadStaNormativiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent LoadStaNormativiCompleted(Me, New LineWin.CloudRMServisi.LoadStaNormativiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub LoadStaNormativiAsync(ByVal FirmaID As String, ByVal ID As Integer)
            Me.LoadStaNormativiAsync(FirmaID, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on first use, then starts the call with FirmaID and ID in
        ''' that order; the method returns before the service answers.
        ''' </summary>
        Public Overloads Sub LoadStaNormativiAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginLoadStaNormativiDelegate Is Nothing) Then
                Me.onBeginLoadStaNormativiDelegate = AddressOf Me.OnBeginLoadStaNormativi
            End If
            If (Me.onEndLoadStaNormativiDelegate Is Nothing) Then
                Me.onEndLoadStaNormativiDelegate = AddressOf Me.OnEndLoadStaNormativi
            End If
            If (Me.onLoadStaNormativiCompletedDelegate Is Nothing) Then
                Me.onLoadStaNormativiCompletedDelegate = AddressOf Me.OnLoadStaNormativiCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginLoadStaNormativiDelegate, New Object() {FirmaID, ID}, Me.onEndLoadStaNormativiDelegate, Me.onLoadStaNormativiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract member for Rascjep_PopulateGridManuelni; unlike the Load operations its
        ''' response is a ServisiResponseDS that carries a whole DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Rascjep_PopulateGridManuelni(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDS Implements LineWin.CloudRMServisi.ICloudRMServisi.Rascjep_PopulateGridManuelni
            Return MyBase.Channel.Rascjep_PopulateGridManuelni(request)
        End Function
        
        ''' <summary>
        ''' The unwrapped form inverts the Load pattern: the DataSet comes back through the ByRef
        ''' xDS and the reply text is the return value. Example: ("F", 12, ds) sends ID 12, sets ds
        ''' to the response's xDS and returns its sOdgovor.
        ''' </summary>
        Public Function Rascjep_PopulateGridManuelni(ByVal FirmaID As String, ByVal ID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef xDS As System.Data.DataSet) As String
            Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDS = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).Rascjep_PopulateGridManuelni(inValue)
            ' xDS is assigned before returning, so callers get the data set even if they only look
            ' at the returned message.
            xDS = retVal.xDS
            Return retVal.sOdgovor
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRascjep_PopulateGridManuelni(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginRascjep_PopulateGridManuelni
            Return MyBase.Channel.BeginRascjep_PopulateGridManuelni(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unwrapped Begin overload for the event path; it builds the same ServisiRequestID as the
        ''' blocking overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRascjep_PopulateGridManuelni(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginRascjep_PopulateGridManuelni(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRascjep_PopulateGridManuelni(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDS Implements LineWin.CloudRMServisi.ICloudRMServisi.EndRascjep_PopulateGridManuelni
            Return MyBase.Channel.EndRascjep_PopulateGridManuelni(result)
        End Function
        
        ''' <summary>
        ''' Same inversion as the blocking overload: data set out through xDS, message returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRascjep_PopulateGridManuelni(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef xDS As System.Data.DataSet) As String
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDS = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndRascjep_PopulateGridManuelni(result)
            xDS = retVal.xDS
            Return retVal.sOdgovor
        End Function
        
        ''' <summary>
        ''' Index 0 is FirmaID and index 1 is ID, as packed by Rascjep_PopulateGridManuelniAsync.
        ''' </summary>
        Private Function OnBeginRascjep_PopulateGridManuelni(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginRascjep_PopulateGridManuelni(FirmaID, ID, callback, asyncState)
        End Function
        
        Private Function OnEndRascjep_PopulateGridManuelni(ByVal result As System.IAsyncResult) As Object()
            ' Starts as Nothing, the DataSet default, and is replaced by the End call.
            Dim xDS As System.Data.DataSet = Me.GetDefaultValueForInitialization(Of System.Data.DataSet)
            Dim retVal As String = Me.EndRascjep_PopulateGridManuelni(result, xDS)
            ' Order here is data set then message, so in the completion Results index 0 holds the
            ' DataSet and index 1 the String, the reverse of the types in the Load operations'
            ' arrays.
            Return New Object() {xDS, retVal}
        End Function
        
        ''' <summary>
        ''' Builds the operation's completion arguments only when
        ''' Rascjep_PopulateGridManuelniCompleted has a handler, copying error, cancel flag and user
        ''' state unchanged.
        ''' </summary>
        Private Sub OnRascjep_PopulateGridManuelniCompleted(ByVal state As Object)
            If (Not (Me.Rascjep_PopulateGridManuelniCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent Rascjep_PopulateGridManuelniCompleted(Me, New LineWin.CloudRMServisi.Rascjep_PopulateGridManuelniCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shortcut that starts the call with a Nothing user state.
        ''' </summary>
        Public Overloads Sub Rascjep_PopulateGridManuelniAsync(ByVal FirmaID As String, ByVal ID As Integer)
            Me.Rascjep_PopulateGridManuelniAsync(FirmaID, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start for Rascjep_PopulateGridManuelni; returns at once and reports through
        ''' Rascjep_PopulateGridManuelniCompleted with the caller's userState.
        ''' </summary>
        Public Overloads Sub Rascjep_PopulateGridManuelniAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginRascjep_PopulateGridManuelniDelegate Is Nothing) Then
                Me.onBeginRascjep_PopulateGridManuelniDelegate = AddressOf Me.OnBeginRascjep_PopulateGridManuelni
            End If
            If (Me.onEndRascjep_PopulateGridManuelniDelegate Is Nothing) Then
                Me.onEndRascjep_PopulateGridManuelniDelegate = AddressOf Me.OnEndRascjep_PopulateGridManuelni
            End If
            If (Me.onRascjep_PopulateGridManuelniCompletedDelegate Is Nothing) Then
                Me.onRascjep_PopulateGridManuelniCompletedDelegate = AddressOf Me.OnRascjep_PopulateGridManuelniCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginRascjep_PopulateGridManuelniDelegate, New Object() {FirmaID, ID}, Me.onEndRascjep_PopulateGridManuelniDelegate, Me.onRascjep_PopulateGridManuelniCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract member for Normativi_TipviZaMRU; it uses the same ServisiRequestID and
        ''' ServisiResponseDT types as the Load operations, so the unwrapped forms mirror theirs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Normativi_TipviZaMRU(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.Normativi_TipviZaMRU
            Return MyBase.Channel.Normativi_TipviZaMRU(request)
        End Function
        
        ''' <summary>
        ''' Blocking call returning the table, with the reply text passed out in sOdgovor. Example:
        ''' ("F", 1, s) sends FirmaID "F" and ID 1.
        ''' </summary>
        Public Function Normativi_TipviZaMRU(ByVal FirmaID As String, ByVal ID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).Normativi_TipviZaMRU(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginNormativi_TipviZaMRU(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginNormativi_TipviZaMRU
            Return MyBase.Channel.BeginNormativi_TipviZaMRU(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the request as the blocking overload does and starts the call;
        ''' OnBeginNormativi_TipviZaMRU uses it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginNormativi_TipviZaMRU(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginNormativi_TipviZaMRU(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndNormativi_TipviZaMRU(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndNormativi_TipviZaMRU
            Return MyBase.Channel.EndNormativi_TipviZaMRU(result)
        End Function
        
        ''' <summary>
        ''' Must be given an IAsyncResult from BeginNormativi_TipviZaMRU on this client; errors
        ''' surface here as exceptions.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndNormativi_TipviZaMRU(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndNormativi_TipviZaMRU(result)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Reads FirmaID from index 0 and ID from index 1 of the array built in
        ''' Normativi_TipviZaMRUAsync.
        ''' </summary>
        Private Function OnBeginNormativi_TipviZaMRU(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginNormativi_TipviZaMRU(FirmaID, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs reply text at index 0 and table at index 1, the same layout as the Load
        ''' operations.
        ''' </summary>
        Private Function OnEndNormativi_TipviZaMRU(ByVal result As System.IAsyncResult) As Object()
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndNormativi_TipviZaMRU(result, sOdgovor)
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Normativi_TipviZaMRUCompleted only when a handler is attached, wrapping the
        ''' InvokeAsync results unchanged.
        ''' </summary>
        Private Sub OnNormativi_TipviZaMRUCompleted(ByVal state As Object)
            If (Not (Me.Normativi_TipviZaMRUCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent Normativi_TipviZaMRUCompleted(Me, New LineWin.CloudRMServisi.Normativi_TipviZaMRUCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Normativi_TipviZaMRUAsync(ByVal FirmaID As String, ByVal ID As Integer)
            Me.Normativi_TipviZaMRUAsync(FirmaID, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegates on first use and starts the call; the result and userState come
        ''' back through Normativi_TipviZaMRUCompleted.
        ''' </summary>
        Public Overloads Sub Normativi_TipviZaMRUAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginNormativi_TipviZaMRUDelegate Is Nothing) Then
                Me.onBeginNormativi_TipviZaMRUDelegate = AddressOf Me.OnBeginNormativi_TipviZaMRU
            End If
            If (Me.onEndNormativi_TipviZaMRUDelegate Is Nothing) Then
                Me.onEndNormativi_TipviZaMRUDelegate = AddressOf Me.OnEndNormativi_TipviZaMRU
            End If
            If (Me.onNormativi_TipviZaMRUCompletedDelegate Is Nothing) Then
                Me.onNormativi_TipviZaMRUCompletedDelegate = AddressOf Me.OnNormativi_TipviZaMRUCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginNormativi_TipviZaMRUDelegate, New Object() {FirmaID, ID}, Me.onEndNormativi_TipviZaMRUDelegate, Me.onNormativi_TipviZaMRUCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract member for Rascjep_PoPrijenosnici; it takes a ServisiPriRascjepi with two IDs
        ''' and a Decimal coefficient and answers with a ServisiResponse holding an Integer odgovor
        ''' and a message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Rascjep_PoPrijenosnici(ByVal request As LineWin.CloudRMServisi.ServisiPriRascjepi) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.Rascjep_PoPrijenosnici
            Return MyBase.Channel.Rascjep_PoPrijenosnici(request)
        End Function
        
        ''' <summary>
        ''' Returns the response's SMessgae text and passes its Integer odgovor out. Example: ("F",
        ''' 10, 20, 0.5D, o) sends ZagID1 10, ZagID2 20 and Koef 0.5; o receives odgovor and the
        ''' message is returned.
        ''' </summary>
        Public Function Rascjep_PoPrijenosnici(ByVal FirmaID As String, ByVal ZagID1 As Integer, ByVal ZagID2 As Integer, ByVal Koef As Decimal, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim inValue As LineWin.CloudRMServisi.ServisiPriRascjepi = New LineWin.CloudRMServisi.ServisiPriRascjepi()
            inValue.FirmaID = FirmaID
            inValue.ZagID1 = ZagID1
            inValue.ZagID2 = ZagID2
            ' Koef stays Decimal through the whole client path, so a value such as 0.1 is not
            ' subject to binary floating-point rounding here.
            inValue.Koef = Koef
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).Rascjep_PoPrijenosnici(inValue)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRascjep_PoPrijenosnici(ByVal request As LineWin.CloudRMServisi.ServisiPriRascjepi, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginRascjep_PoPrijenosnici
            Return MyBase.Channel.BeginRascjep_PoPrijenosnici(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Fills the same four request fields as the blocking overload before starting the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRascjep_PoPrijenosnici(ByVal FirmaID As String, ByVal ZagID1 As Integer, ByVal ZagID2 As Integer, ByVal Koef As Decimal, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiPriRascjepi = New LineWin.CloudRMServisi.ServisiPriRascjepi()
            inValue.FirmaID = FirmaID
            inValue.ZagID1 = ZagID1
            inValue.ZagID2 = ZagID2
            inValue.Koef = Koef
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginRascjep_PoPrijenosnici(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRascjep_PoPrijenosnici(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.EndRascjep_PoPrijenosnici
            Return MyBase.Channel.EndRascjep_PoPrijenosnici(result)
        End Function
        
        ''' <summary>
        ''' Splits the response: odgovor out, SMessgae returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRascjep_PoPrijenosnici(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndRascjep_PoPrijenosnici(result)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Four positional elements, 0 FirmaID, 1 ZagID1, 2 ZagID2 and 3 Koef, matching
        ''' Rascjep_PoPrijenosniciAsync. A Nothing element converts to 0 for the numeric casts; an
        ''' element of an unconvertible type throws InvalidCastException.
        ''' </summary>
        Private Function OnBeginRascjep_PoPrijenosnici(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID1 As Integer = CType(inValues(1),Integer)
            Dim ZagID2 As Integer = CType(inValues(2),Integer)
            Dim Koef As Decimal = CType(inValues(3),Decimal)
            Return Me.BeginRascjep_PoPrijenosnici(FirmaID, ZagID1, ZagID2, Koef, callback, asyncState)
        End Function
        
        Private Function OnEndRascjep_PoPrijenosnici(ByVal result As System.IAsyncResult) As Object()
            ' odgovor starts at 0, the Integer default, until EndRascjep_PoPrijenosnici fills it.
            Dim odgovor As Integer = Me.GetDefaultValueForInitialization(Of Integer)
            Dim retVal As String = Me.EndRascjep_PoPrijenosnici(result, odgovor)
            ' The Integer is boxed at index 0 and the message sits at index 1 of the completion
            ' Results.
            Return New Object() {odgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Rascjep_PoPrijenosniciCompleted only when a handler is attached; state is the
        ''' InvokeAsyncCompletedEventArgs from InvokeAsync.
        ''' </summary>
        Private Sub OnRascjep_PoPrijenosniciCompleted(ByVal state As Object)
            If (Not (Me.Rascjep_PoPrijenosniciCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent Rascjep_PoPrijenosniciCompleted(Me, New LineWin.CloudRMServisi.Rascjep_PoPrijenosniciCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shortcut that passes a Nothing user state.
        ''' </summary>
        Public Overloads Sub Rascjep_PoPrijenosniciAsync(ByVal FirmaID As String, ByVal ZagID1 As Integer, ByVal ZagID2 As Integer, ByVal Koef As Decimal)
            Me.Rascjep_PoPrijenosniciAsync(FirmaID, ZagID1, ZagID2, Koef, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call with the four arguments in the order OnBeginRascjep_PoPrijenosnici reads
        ''' them; any change to this array must be mirrored in that adapter.
        ''' </summary>
        Public Overloads Sub Rascjep_PoPrijenosniciAsync(ByVal FirmaID As String, ByVal ZagID1 As Integer, ByVal ZagID2 As Integer, ByVal Koef As Decimal, ByVal userState As Object)
            If (Me.onBeginRascjep_PoPrijenosniciDelegate Is Nothing) Then
                Me.onBeginRascjep_PoPrijenosniciDelegate = AddressOf Me.OnBeginRascjep_PoPrijenosnici
            End If
            If (Me.onEndRascjep_PoPrijenosniciDelegate Is Nothing) Then
                Me.onEndRascjep_PoPrijenosniciDelegate = AddressOf Me.OnEndRascjep_PoPrijenosnici
            End If
            If (Me.onRascjep_PoPrijenosniciCompletedDelegate Is Nothing) Then
                Me.onRascjep_PoPrijenosniciCompletedDelegate = AddressOf Me.OnRascjep_PoPrijenosniciCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginRascjep_PoPrijenosniciDelegate, New Object() {FirmaID, ZagID1, ZagID2, Koef}, Me.onEndRascjep_PoPrijenosniciDelegate, Me.onRascjep_PoPrijenosniciCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract member for Rascjep_OstaliPoDefiniciji; its ServisiRequestSaDatum request
        ''' carries ZagID, Skladiste and Datum_NaDan, and the reply is the same ServisiResponse type
        ''' as Rascjep_PoPrijenosnici.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Rascjep_OstaliPoDefiniciji(ByVal request As LineWin.CloudRMServisi.ServisiRequestSaDatum) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.Rascjep_OstaliPoDefiniciji
            Return MyBase.Channel.Rascjep_OstaliPoDefiniciji(request)
        End Function
        
        ''' <summary>
        ''' Blocking call that returns SMessgae and passes odgovor out. Example: ("F", 4, 2, d, o)
        ''' sends ZagID 4, Skladiste 2 and date d, then sets o from the response.
        ''' </summary>
        Public Function Rascjep_OstaliPoDefiniciji(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim inValue As LineWin.CloudRMServisi.ServisiRequestSaDatum = New LineWin.CloudRMServisi.ServisiRequestSaDatum()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            inValue.Skladiste = Skladiste
            ' The Date is copied as given; nothing here truncates its time part or changes its
            ' kind.
            inValue.Datum_NaDan = Datum_NaDan
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).Rascjep_OstaliPoDefiniciji(inValue)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRascjep_OstaliPoDefiniciji(ByVal request As LineWin.CloudRMServisi.ServisiRequestSaDatum, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginRascjep_OstaliPoDefiniciji
            Return MyBase.Channel.BeginRascjep_OstaliPoDefiniciji(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same four-field request as the blocking overload and starts the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRascjep_OstaliPoDefiniciji(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequestSaDatum = New LineWin.CloudRMServisi.ServisiRequestSaDatum()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            inValue.Skladiste = Skladiste
            inValue.Datum_NaDan = Datum_NaDan
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginRascjep_OstaliPoDefiniciji(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRascjep_OstaliPoDefiniciji(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.EndRascjep_OstaliPoDefiniciji
            Return MyBase.Channel.EndRascjep_OstaliPoDefiniciji(result)
        End Function
        
        ''' <summary>
        ''' Needs an IAsyncResult from BeginRascjep_OstaliPoDefiniciji on this client; splits the
        ''' response into odgovor out and SMessgae returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRascjep_OstaliPoDefiniciji(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndRascjep_OstaliPoDefiniciji(result)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Positional read: 0 FirmaID, 1 ZagID, 2 Skladiste, 3 Datum_NaDan. A Nothing at index 3
        ''' converts to the default Date; a value of an unconvertible type throws
        ''' InvalidCastException.
        ''' </summary>
        Private Function OnBeginRascjep_OstaliPoDefiniciji(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Skladiste As Integer = CType(inValues(2),Integer)
            Dim Datum_NaDan As Date = CType(inValues(3),Date)
            Return Me.BeginRascjep_OstaliPoDefiniciji(FirmaID, ZagID, Skladiste, Datum_NaDan, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' odgovor starts at 0 and is overwritten by EndRascjep_OstaliPoDefiniciji before packing.
        ''' </summary>
        Private Function OnEndRascjep_OstaliPoDefiniciji(ByVal result As System.IAsyncResult) As Object()
            Dim odgovor As Integer = Me.GetDefaultValueForInitialization(Of Integer)
            Dim retVal As String = Me.EndRascjep_OstaliPoDefiniciji(result, odgovor)
            ' Results layout is odgovor at index 0 and message at index 1, the same shape as
            ' OnEndRascjep_PoPrijenosnici.
            Return New Object() {odgovor, retVal}
        End Function
        
    End Class
    
End Namespace
