' Wraps a service channel so the remote list, grid and transfer operations can be called in three
' styles: blocking calls, Begin/End pairs, and event-based ...Async calls that report through
' Completed events. Every style ends in the members that carry an Implements clause, and each of
' those hands its request straight to MyBase.Channel. The loose-argument overloads build a
' ServisiRequest2 or PrijenosniceRequest from their parameters, then split the response into a
' return value and an Out parameter. In the event-based path, ...Async calls InvokeAsync.
' InvokeAsync calls the OnBegin... delegate, which unpacks an object array into a Begin call. When
' the call completes, OnEnd... packs the results into an array and OnCompleted... raises the
' event. The only state kept between calls is the delegate fields, which are filled on the first
' ...Async call and reused afterwards.
Option Strict On
Option Explicit On


Namespace CloudRMServisi
    
    Partial Public Class CloudRMServisiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi)
        Implements LineWin.CloudRMServisi.ICloudRMServisi
        
        '''<summary>
        '''Begin the asynchronous version of the RM_Lista_Partnera method call.
        '''</summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRM_Lista_Partnera(ByVal request As LineWin.CloudRMServisi.ServisiRequest2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginRM_Lista_Partnera
            ' Passes the wrapped request unchanged to the channel that ClientBase manages. The
            ' loose-argument overload below reaches this line through the interface cast, so
            ' anything added here applies to both Begin overloads.
            Return MyBase.Channel.BeginRM_Lista_Partnera(request, callback, asyncState)
        End Function
        
        '''<summary>
        '''Begin the asynchronous version of the RM_Lista_Partnera method call.
        '''</summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRM_Lista_Partnera(ByVal FirmaID As String, ByVal xNiz As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' FirmaID and xNiz are copied into a new ServisiRequest2 as given, so Nothing is passed
            ' on as Nothing.
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest2 = New LineWin.CloudRMServisi.ServisiRequest2()
            inValue.FirmaID = FirmaID
            inValue.xNiz = xNiz
            ' Calls through the interface rather than MyBase.Channel, so the request takes the
            ' Implements member above and there is a single place where the call reaches the
            ' channel.
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginRM_Lista_Partnera(inValue, callback, asyncState)
        End Function
        
        '''<summary>
        '''End the asynchronous version of the RM_Lista_Partnera method call.
        '''</summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRM_Lista_Partnera(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndRM_Lista_Partnera
            ' The IAsyncResult must be the one returned by a BeginRM_Lista_Partnera call on this
            ' client. In the Begin/End pattern, End waits until that operation has finished, then
            ' returns the wrapped response.
            Return MyBase.Channel.EndRM_Lista_Partnera(result)
        End Function
        
        '''<summary>
        '''End the asynchronous version of the RM_Lista_Partnera method call.
        '''</summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRM_Lista_Partnera(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.Out()> ByRef sOdgovor As String) As System.Data.DataTable
            ' Unwraps the ServisiResponseDT so callers never handle the wrapper: its sOdgovor text
            ' goes out through the ByRef parameter, and its XDT table becomes the return value.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndRM_Lista_Partnera(result)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Begin delegate given to InvokeAsync. inValues is the two-element array built in
        ''' RM_Lista_PartneraAsync, so index 0 must stay FirmaID and index 1 xNiz. If either side is
        ''' reordered, the strings land in the wrong request fields, and no error is raised because
        ''' both are strings.
        ''' </summary>
        Private Function OnBeginRM_Lista_Partnera(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xNiz As String = CType(inValues(1),String)
            Return Me.BeginRM_Lista_Partnera(FirmaID, xNiz, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate given to InvokeAsync. Its result array is what the completed handler later
        ''' receives as e.Results.
        ''' </summary>
        Private Function OnEndRM_Lista_Partnera(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization(Of String) gives the default for String, which is
            ' Nothing. It only gives the ByRef argument an initial value, and the End overload
            ' overwrites it.
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndRM_Lista_Partnera(result, sOdgovor)
            ' The order is fixed: index 0 is the sOdgovor text and index 1 is the DataTable.
            ' Whatever reads Results from the event args depends on that position.
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Completion delegate. InvokeAsync passes it an InvokeAsyncCompletedEventArgs boxed as
        ''' Object. The four values are copied unchanged into the operation's own event args, so an
        ''' exception thrown in the End step reaches handlers as e.Error instead of being rethrown
        ''' here.
        ''' </summary>
        Private Sub OnRM_Lista_PartneraCompleted(ByVal state As Object)
            ' The null test skips the cast and the event-args allocation when no handler is
            ' attached to RM_Lista_PartneraCompleted.
            If (Not (Me.RM_Lista_PartneraCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent RM_Lista_PartneraCompleted(Me, New LineWin.CloudRMServisi.RM_Lista_PartneraCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begin the asynchronous version of the RM_Lista_Partnera method call.
        '''</summary>
        Public Sub RM_Lista_PartneraAsync(ByVal FirmaID As String, ByVal xNiz As String)
            ' Passes Nothing as userState, so handlers cannot tell overlapping calls apart by
            ' UserState. Use the three-argument overload to tag each call.
            Me.RM_Lista_PartneraAsync(FirmaID, xNiz, Nothing)
        End Sub
        
        '''<summary>
        '''Begin the asynchronous version of the RM_Lista_Partnera method call.
        '''</summary>
        Public Sub RM_Lista_PartneraAsync(ByVal FirmaID As String, ByVal xNiz As String, ByVal userState As Object)
            ' Each of the three delegates is created on the first call and kept in its field, so
            ' later calls reuse the same instances instead of allocating new ones every time.
            If (Me.onBeginRM_Lista_PartneraDelegate Is Nothing) Then
                Me.onBeginRM_Lista_PartneraDelegate = AddressOf Me.OnBeginRM_Lista_Partnera
            End If
            If (Me.onEndRM_Lista_PartneraDelegate Is Nothing) Then
                Me.onEndRM_Lista_PartneraDelegate = AddressOf Me.OnEndRM_Lista_Partnera
            End If
            If (Me.onRM_Lista_PartneraCompletedDelegate Is Nothing) Then
                Me.onRM_Lista_PartneraCompletedDelegate = AddressOf Me.OnRM_Lista_PartneraCompleted
            End If
            ' InvokeAsync starts the call through the begin delegate with {FirmaID, xNiz}. When
            ' the reply arrives it runs the end delegate, then posts the completed delegate with
            ' userState attached. The order of this array is the order OnBeginRM_Lista_Partnera
            ' reads.
            MyBase.InvokeAsync(Me.onBeginRM_Lista_PartneraDelegate, New Object() {FirmaID, xNiz}, Me.onEndRM_Lista_PartneraDelegate, Me.onRM_Lista_PartneraCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call straight to the channel. Its Implements clause makes it the target of the
        ''' interface cast in the loose-argument overload that follows.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RM_Lista_Primalaca(ByVal request As LineWin.CloudRMServisi.ServisiRequest2) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.RM_Lista_Primalaca
            Return MyBase.Channel.RM_Lista_Primalaca(request)
        End Function
        
        ''' <summary>
        ''' Builds a ServisiRequest2 from the two strings, sends it synchronously, and splits the
        ''' reply: the service's sOdgovor text comes back through the Out parameter and the XDT
        ''' table is returned. For example, FirmaID "A" and xNiz "B" send a request whose only set
        ''' fields are FirmaID "A" and xNiz "B".
        ''' </summary>
        Public Function RM_Lista_Primalaca(ByVal FirmaID As String, ByVal xNiz As String, <System.Runtime.InteropServices.Out()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim request As LineWin.CloudRMServisi.ServisiRequest2 = New LineWin.CloudRMServisi.ServisiRequest2()
            request.FirmaID = FirmaID
            request.xNiz = xNiz
            ' Going through the interface instead of MyBase.Channel keeps the call on the same
            ' route as a caller that holds only an ICloudRMServisi reference.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).RM_Lista_Primalaca(request)
            ' sOdgovor is assigned before the return, so the caller's Out variable always holds
            ' the service's text when the table comes back.
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        '''<summary>
        '''Begin the asynchronous version of the RM_Lista_Primalaca method call.
        '''</summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRM_Lista_Primalaca(ByVal request As LineWin.CloudRMServisi.ServisiRequest2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginRM_Lista_Primalaca
            ' Starts the operation on the channel and returns at once. The callback and asyncState
            ' are passed through unchanged, and the callback receives the same IAsyncResult that
            ' EndRM_Lista_Primalaca needs.
            Return MyBase.Channel.BeginRM_Lista_Primalaca(request, callback, asyncState)
        End Function
        
        '''<summary>
        '''Begin the asynchronous version of the RM_Lista_Primalaca method call.
        '''</summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRM_Lista_Primalaca(ByVal FirmaID As String, ByVal xNiz As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Fills a fresh ServisiRequest2 on each call, so two overlapping Begin calls never
            ' share a request object.
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest2 = New LineWin.CloudRMServisi.ServisiRequest2()
            inValue.FirmaID = FirmaID
            inValue.xNiz = xNiz
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginRM_Lista_Primalaca(inValue, callback, asyncState)
        End Function
        
        '''<summary>
        '''End the asynchronous version of the RM_Lista_Primalaca method call.
        '''</summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRM_Lista_Primalaca(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndRM_Lista_Primalaca
            ' Accepts only an IAsyncResult from BeginRM_Lista_Primalaca on this client. It returns
            ' the wrapped response, which the overload below splits into text and table.
            Return MyBase.Channel.EndRM_Lista_Primalaca(result)
        End Function
        
        '''<summary>
        '''End the asynchronous version of the RM_Lista_Primalaca method call.
        '''</summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRM_Lista_Primalaca(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.Out()> ByRef sOdgovor As String) As System.Data.DataTable
            ' Same unwrapping as the synchronous overload: the text goes to sOdgovor and the XDT
            ' table is the result. Because of this, the synchronous path and the Begin/End path
            ' give callers the same shape of answer.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndRM_Lista_Primalaca(result)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Reads the array built in RM_Lista_PrimalacaAsync, with index 0 as FirmaID and index 1 as
        ''' xNiz. Under Option Strict, CType converts each Object back to String, and an element
        ''' that is Nothing stays Nothing.
        ''' </summary>
        Private Function OnBeginRM_Lista_Primalaca(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xNiz As String = CType(inValues(1),String)
            Return Me.BeginRM_Lista_Primalaca(FirmaID, xNiz, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the End results into {sOdgovor, DataTable} for InvokeAsync. The starting value
        ''' of sOdgovor comes from GetDefaultValueForInitialization, is Nothing for String, and is
        ''' replaced by the End call.
        ''' </summary>
        Private Function OnEndRM_Lista_Primalaca(ByVal result As System.IAsyncResult) As Object()
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndRM_Lista_Primalaca(result, sOdgovor)
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Runs when InvokeAsync posts completion. It copies the Results array, the error, the
        ''' cancel flag and the caller's user state into RM_Lista_PrimalacaCompletedEventArgs, so
        ''' handlers read the outcome from one object.
        ''' </summary>
        Private Sub OnRM_Lista_PrimalacaCompleted(ByVal state As Object)
            ' Without a subscriber there is nothing to notify, so the cast and the event-args
            ' allocation are skipped.
            If (Not (Me.RM_Lista_PrimalacaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent RM_Lista_PrimalacaCompleted(Me, New LineWin.CloudRMServisi.RM_Lista_PrimalacaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begin the asynchronous version of the RM_Lista_Primalaca method call.
        '''</summary>
        Public Sub RM_Lista_PrimalacaAsync(ByVal FirmaID As String, ByVal xNiz As String)
            ' Convenience overload that calls the three-argument form with no user state.
            Me.RM_Lista_PrimalacaAsync(FirmaID, xNiz, Nothing)
        End Sub
        
        '''<summary>
        '''Begin the asynchronous version of the RM_Lista_Primalaca method call.
        '''</summary>
        Public Sub RM_Lista_PrimalacaAsync(ByVal FirmaID As String, ByVal xNiz As String, ByVal userState As Object)
            ' The delegates are created lazily and cached per operation. These three fields belong
            ' to RM_Lista_Primalaca only, so each operation keeps its own set.
            If (Me.onBeginRM_Lista_PrimalacaDelegate Is Nothing) Then
                Me.onBeginRM_Lista_PrimalacaDelegate = AddressOf Me.OnBeginRM_Lista_Primalaca
            End If
            If (Me.onEndRM_Lista_PrimalacaDelegate Is Nothing) Then
                Me.onEndRM_Lista_PrimalacaDelegate = AddressOf Me.OnEndRM_Lista_Primalaca
            End If
            If (Me.onRM_Lista_PrimalacaCompletedDelegate Is Nothing) Then
                Me.onRM_Lista_PrimalacaCompletedDelegate = AddressOf Me.OnRM_Lista_PrimalacaCompleted
            End If
            ' The object array is the only channel for the arguments between this method and
            ' OnBeginRM_Lista_Primalaca. Adding a parameter means extending this array and the
            ' reads in that method together.
            MyBase.InvokeAsync(Me.onBeginRM_Lista_PrimalacaDelegate, New Object() {FirmaID, xNiz}, Me.onEndRM_Lista_PrimalacaDelegate, Me.onRM_Lista_PrimalacaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous interface member for the grid operation. It forwards the wrapped request to
        ''' MyBase.Channel and returns the raw ServisiResponseDT.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridRNServisaZaServise(ByVal request As LineWin.CloudRMServisi.ServisiRequest2) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.PopulateGridRNServisaZaServise
            Return MyBase.Channel.PopulateGridRNServisaZaServise(request)
        End Function
        
        ''' <summary>
        ''' Wraps FirmaID and xNiz into a ServisiRequest2 and calls the interface member above. The
        ''' reply is split so the DataTable is returned and the service's text goes to sOdgovor.
        ''' </summary>
        Public Function PopulateGridRNServisaZaServise(ByVal FirmaID As String, ByVal xNiz As String, <System.Runtime.InteropServices.Out()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim request As LineWin.CloudRMServisi.ServisiRequest2 = New LineWin.CloudRMServisi.ServisiRequest2()
            request.FirmaID = FirmaID
            request.xNiz = xNiz
            ' The interface cast sends the call through the Implements member, the same route that
            ' the Begin/End and Async paths end in.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).PopulateGridRNServisaZaServise(request)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        '''<summary>
        '''Begin the asynchronous version of the PopulateGridRNServisaZaServise method call.
        '''</summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridRNServisaZaServise(ByVal request As LineWin.CloudRMServisi.ServisiRequest2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPopulateGridRNServisaZaServise
            ' Starts the grid request on the channel without waiting. The caller keeps the
            ' returned IAsyncResult for EndPopulateGridRNServisaZaServise.
            Return MyBase.Channel.BeginPopulateGridRNServisaZaServise(request, callback, asyncState)
        End Function
        
        '''<summary>
        '''Begin the asynchronous version of the PopulateGridRNServisaZaServise method call.
        '''</summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridRNServisaZaServise(ByVal FirmaID As String, ByVal xNiz As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request is built here the same way as in the synchronous overload. Keep the two
            ' field assignments in step, or the two entry points will send different requests.
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest2 = New LineWin.CloudRMServisi.ServisiRequest2()
            inValue.FirmaID = FirmaID
            inValue.xNiz = xNiz
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPopulateGridRNServisaZaServise(inValue, callback, asyncState)
        End Function
        
        '''<summary>
        '''End the asynchronous version of the PopulateGridRNServisaZaServise method call.
        '''</summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridRNServisaZaServise(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPopulateGridRNServisaZaServise
            ' Finishes the operation started with the matching Begin call and returns the response
            ' wrapper as it arrives from the channel.
            Return MyBase.Channel.EndPopulateGridRNServisaZaServise(result)
        End Function
        
        '''<summary>
        '''End the asynchronous version of the PopulateGridRNServisaZaServise method call.
        '''</summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridRNServisaZaServise(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.Out()> ByRef sOdgovor As String) As System.Data.DataTable
            ' Splits the wrapper: the text goes out through sOdgovor and the XDT table is
            ' returned.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndPopulateGridRNServisaZaServise(result)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Unpacks the argument array that PopulateGridRNServisaZaServiseAsync builds, in the same
        ''' order, then starts the call through the loose-argument Begin overload.
        ''' </summary>
        Private Function OnBeginPopulateGridRNServisaZaServise(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xNiz As String = CType(inValues(1),String)
            Return Me.BeginPopulateGridRNServisaZaServise(FirmaID, xNiz, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the results as {sOdgovor, DataTable} so InvokeAsync can hand them to the completed
        ''' handler as e.Results.
        ''' </summary>
        Private Function OnEndPopulateGridRNServisaZaServise(ByVal result As System.IAsyncResult) As Object()
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndPopulateGridRNServisaZaServise(result, sOdgovor)
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Converts the generic InvokeAsyncCompletedEventArgs into the operation's own args type
        ''' and raises PopulateGridRNServisaZaServiseCompleted on this client.
        ''' </summary>
        Private Sub OnPopulateGridRNServisaZaServiseCompleted(ByVal state As Object)
            ' Checked before the cast so that completions nobody listens to cost nothing beyond
            ' the call itself.
            If (Not (Me.PopulateGridRNServisaZaServiseCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridRNServisaZaServiseCompleted(Me, New LineWin.CloudRMServisi.PopulateGridRNServisaZaServiseCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begin the asynchronous version of the PopulateGridRNServisaZaServise method call.
        '''</summary>
        Public Sub PopulateGridRNServisaZaServiseAsync(ByVal FirmaID As String, ByVal xNiz As String)
            ' Starts the call with userState Nothing. UserState in the completed args will then be
            ' Nothing.
            Me.PopulateGridRNServisaZaServiseAsync(FirmaID, xNiz, Nothing)
        End Sub
        
        '''<summary>
        '''Begin the asynchronous version of the PopulateGridRNServisaZaServise method call.
        '''</summary>
        Public Sub PopulateGridRNServisaZaServiseAsync(ByVal FirmaID As String, ByVal xNiz As String, ByVal userState As Object)
            ' Delegate fields are filled once and reused, so repeated calls to this method do not
            ' allocate new delegates.
            If (Me.onBeginPopulateGridRNServisaZaServiseDelegate Is Nothing) Then
                Me.onBeginPopulateGridRNServisaZaServiseDelegate = AddressOf Me.OnBeginPopulateGridRNServisaZaServise
            End If
            If (Me.onEndPopulateGridRNServisaZaServiseDelegate Is Nothing) Then
                Me.onEndPopulateGridRNServisaZaServiseDelegate = AddressOf Me.OnEndPopulateGridRNServisaZaServise
            End If
            If (Me.onPopulateGridRNServisaZaServiseCompletedDelegate Is Nothing) Then
                Me.onPopulateGridRNServisaZaServiseCompletedDelegate = AddressOf Me.OnPopulateGridRNServisaZaServiseCompleted
            End If
            ' Starts the event-based call. The order {FirmaID, xNiz} must match the index reads in
            ' OnBeginPopulateGridRNServisaZaServise.
            MyBase.InvokeAsync(Me.onBeginPopulateGridRNServisaZaServiseDelegate, New Object() {FirmaID, xNiz}, Me.onEndPopulateGridRNServisaZaServiseDelegate, Me.onPopulateGridRNServisaZaServiseCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call for the second grid operation, passed straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridRNZaServise(ByVal request As LineWin.CloudRMServisi.ServisiRequest2) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.PopulateGridRNZaServise
            Return MyBase.Channel.PopulateGridRNZaServise(request)
        End Function
        
        ''' <summary>
        ''' Same shape as the other grid calls. A ServisiRequest2 carries FirmaID and xNiz, the
        ''' table comes back as the result and the service text comes back through sOdgovor.
        ''' </summary>
        Public Function PopulateGridRNZaServise(ByVal FirmaID As String, ByVal xNiz As String, <System.Runtime.InteropServices.Out()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim request As LineWin.CloudRMServisi.ServisiRequest2 = New LineWin.CloudRMServisi.ServisiRequest2()
            request.FirmaID = FirmaID
            request.xNiz = xNiz
            ' Routed through the interface member so the call reaches MyBase.Channel in one place
            ' only.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).PopulateGridRNZaServise(request)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        '''<summary>
        '''Begin the asynchronous version of the PopulateGridRNZaServise method call.
        '''</summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridRNZaServise(ByVal request As LineWin.CloudRMServisi.ServisiRequest2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPopulateGridRNZaServise
            ' Begins the call on the channel. The callback fires on completion and receives the
            ' IAsyncResult that EndPopulateGridRNZaServise needs.
            Return MyBase.Channel.BeginPopulateGridRNZaServise(request, callback, asyncState)
        End Function
        
        '''<summary>
        '''Begin the asynchronous version of the PopulateGridRNZaServise method call.
        '''</summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridRNZaServise(ByVal FirmaID As String, ByVal xNiz As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Each Begin call gets its own request instance, built from the two strings as passed.
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest2 = New LineWin.CloudRMServisi.ServisiRequest2()
            inValue.FirmaID = FirmaID
            inValue.xNiz = xNiz
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPopulateGridRNZaServise(inValue, callback, asyncState)
        End Function
        
        '''<summary>
        '''End the asynchronous version of the PopulateGridRNZaServise method call.
        '''</summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridRNZaServise(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPopulateGridRNZaServise
            ' Returns the ServisiResponseDT for a call started by BeginPopulateGridRNZaServise on
            ' this client.
            Return MyBase.Channel.EndPopulateGridRNZaServise(result)
        End Function
        
        '''<summary>
        '''End the asynchronous version of the PopulateGridRNZaServise method call.
        '''</summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridRNZaServise(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.Out()> ByRef sOdgovor As String) As System.Data.DataTable
            ' Unwraps the response into the returned table and the sOdgovor text.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndPopulateGridRNZaServise(result)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Reads FirmaID from index 0 and xNiz from index 1 of the array passed by InvokeAsync,
        ''' then starts the call.
        ''' </summary>
        Private Function OnBeginPopulateGridRNZaServise(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xNiz As String = CType(inValues(1),String)
            Return Me.BeginPopulateGridRNZaServise(FirmaID, xNiz, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sOdgovor starts as Nothing via GetDefaultValueForInitialization and is overwritten by
        ''' the End overload. The returned array keeps text first and table second.
        ''' </summary>
        Private Function OnEndPopulateGridRNZaServise(ByVal result As System.IAsyncResult) As Object()
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndPopulateGridRNZaServise(result, sOdgovor)
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PopulateGridRNZaServiseCompleted with the results, error, cancel flag and user
        ''' state that InvokeAsync collected.
        ''' </summary>
        Private Sub OnPopulateGridRNZaServiseCompleted(ByVal state As Object)
            ' Skips all work when no handler is attached.
            If (Not (Me.PopulateGridRNZaServiseCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridRNZaServiseCompleted(Me, New LineWin.CloudRMServisi.PopulateGridRNZaServiseCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begin the asynchronous version of the PopulateGridRNZaServise method call.
        '''</summary>
        Public Sub PopulateGridRNZaServiseAsync(ByVal FirmaID As String, ByVal xNiz As String)
            ' Forwards to the full overload with no user state.
            Me.PopulateGridRNZaServiseAsync(FirmaID, xNiz, Nothing)
        End Sub
        
        '''<summary>
        '''Begin the asynchronous version of the PopulateGridRNZaServise method call.
        '''</summary>
        Public Sub PopulateGridRNZaServiseAsync(ByVal FirmaID As String, ByVal xNiz As String, ByVal userState As Object)
            ' Creates the begin, end and completion delegates the first time and reuses them on
            ' every later call.
            If (Me.onBeginPopulateGridRNZaServiseDelegate Is Nothing) Then
                Me.onBeginPopulateGridRNZaServiseDelegate = AddressOf Me.OnBeginPopulateGridRNZaServise
            End If
            If (Me.onEndPopulateGridRNZaServiseDelegate Is Nothing) Then
                Me.onEndPopulateGridRNZaServiseDelegate = AddressOf Me.OnEndPopulateGridRNZaServise
            End If
            If (Me.onPopulateGridRNZaServiseCompletedDelegate Is Nothing) Then
                Me.onPopulateGridRNZaServiseCompletedDelegate = AddressOf Me.OnPopulateGridRNZaServiseCompleted
            End If
            ' Packs the arguments into the array that OnBeginPopulateGridRNZaServise unpacks by
            ' position.
            MyBase.InvokeAsync(Me.onBeginPopulateGridRNZaServiseDelegate, New Object() {FirmaID, xNiz}, Me.onEndPopulateGridRNZaServiseDelegate, Me.onPopulateGridRNZaServiseCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous interface member for the vehicle grid, passed through unchanged to
        ''' MyBase.Channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridRNZaVozila(ByVal request As LineWin.CloudRMServisi.ServisiRequest2) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.PopulateGridRNZaVozila
            Return MyBase.Channel.PopulateGridRNZaVozila(request)
        End Function
        
        ''' <summary>
        ''' Wraps the two strings into a ServisiRequest2, calls the service synchronously, returns
        ''' XDT and sets sOdgovor from the same response.
        ''' </summary>
        Public Function PopulateGridRNZaVozila(ByVal FirmaID As String, ByVal xNiz As String, <System.Runtime.InteropServices.Out()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim request As LineWin.CloudRMServisi.ServisiRequest2 = New LineWin.CloudRMServisi.ServisiRequest2()
            request.FirmaID = FirmaID
            request.xNiz = xNiz
            ' Uses the interface member so the request takes the same route to the channel as the
            ' Begin/End path.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).PopulateGridRNZaVozila(request)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        '''<summary>
        '''Begin the asynchronous version of the PopulateGridRNZaVozila method call.
        '''</summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridRNZaVozila(ByVal request As LineWin.CloudRMServisi.ServisiRequest2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPopulateGridRNZaVozila
            ' Starts the vehicle-grid call on the channel and returns the IAsyncResult for
            ' EndPopulateGridRNZaVozila.
            Return MyBase.Channel.BeginPopulateGridRNZaVozila(request, callback, asyncState)
        End Function
        
        '''<summary>
        '''Begin the asynchronous version of the PopulateGridRNZaVozila method call.
        '''</summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridRNZaVozila(ByVal FirmaID As String, ByVal xNiz As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Builds the request from the loose arguments, with the same two field assignments as
            ' the synchronous overload.
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest2 = New LineWin.CloudRMServisi.ServisiRequest2()
            inValue.FirmaID = FirmaID
            inValue.xNiz = xNiz
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPopulateGridRNZaVozila(inValue, callback, asyncState)
        End Function
        
        '''<summary>
        '''End the asynchronous version of the PopulateGridRNZaVozila method call.
        '''</summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridRNZaVozila(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPopulateGridRNZaVozila
            ' Completes the call started by BeginPopulateGridRNZaVozila and returns the response
            ' wrapper.
            Return MyBase.Channel.EndPopulateGridRNZaVozila(result)
        End Function
        
        '''<summary>
        '''End the asynchronous version of the PopulateGridRNZaVozila method call.
        '''</summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridRNZaVozila(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.Out()> ByRef sOdgovor As String) As System.Data.DataTable
            ' Splits the response so callers receive the table directly and the text through
            ' sOdgovor.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndPopulateGridRNZaVozila(result)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Begin delegate for InvokeAsync. Index 0 is FirmaID and index 1 is xNiz, matching the
        ''' array in PopulateGridRNZaVozilaAsync.
        ''' </summary>
        Private Function OnBeginPopulateGridRNZaVozila(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xNiz As String = CType(inValues(1),String)
            Return Me.BeginPopulateGridRNZaVozila(FirmaID, xNiz, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate. It returns {sOdgovor, DataTable}, which becomes e.Results for the
        ''' completed handler.
        ''' </summary>
        Private Function OnEndPopulateGridRNZaVozila(ByVal result As System.IAsyncResult) As Object()
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndPopulateGridRNZaVozila(result, sOdgovor)
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Completion delegate that raises PopulateGridRNZaVozilaCompleted when at least one
        ''' handler is attached.
        ''' </summary>
        Private Sub OnPopulateGridRNZaVozilaCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridRNZaVozilaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridRNZaVozilaCompleted(Me, New LineWin.CloudRMServisi.PopulateGridRNZaVozilaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begin the asynchronous version of the PopulateGridRNZaVozila method call.
        '''</summary>
        Public Sub PopulateGridRNZaVozilaAsync(ByVal FirmaID As String, ByVal xNiz As String)
            ' Two-argument form that leaves userState as Nothing.
            Me.PopulateGridRNZaVozilaAsync(FirmaID, xNiz, Nothing)
        End Sub
        
        '''<summary>
        '''Begin the asynchronous version of the PopulateGridRNZaVozila method call.
        '''</summary>
        Public Sub PopulateGridRNZaVozilaAsync(ByVal FirmaID As String, ByVal xNiz As String, ByVal userState As Object)
            ' Lazy, one-time creation of the three delegates for this operation.
            If (Me.onBeginPopulateGridRNZaVozilaDelegate Is Nothing) Then
                Me.onBeginPopulateGridRNZaVozilaDelegate = AddressOf Me.OnBeginPopulateGridRNZaVozila
            End If
            If (Me.onEndPopulateGridRNZaVozilaDelegate Is Nothing) Then
                Me.onEndPopulateGridRNZaVozilaDelegate = AddressOf Me.OnEndPopulateGridRNZaVozila
            End If
            If (Me.onPopulateGridRNZaVozilaCompletedDelegate Is Nothing) Then
                Me.onPopulateGridRNZaVozilaCompletedDelegate = AddressOf Me.OnPopulateGridRNZaVozilaCompleted
            End If
            ' Hands the argument array and the three delegates to InvokeAsync, which drives begin,
            ' end and completion in that order.
            MyBase.InvokeAsync(Me.onBeginPopulateGridRNZaVozilaDelegate, New Object() {FirmaID, xNiz}, Me.onEndPopulateGridRNZaVozilaDelegate, Me.onPopulateGridRNZaVozilaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike the grid operations, this one takes a PrijenosniceRequest and returns a
        ''' ServisiResponse, whose results are an integer and a message string rather than text and
        ''' a table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Prijenosnice_DonosNedostajucihKolicina(ByVal request As LineWin.CloudRMServisi.PrijenosniceRequest) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.Prijenosnice_DonosNedostajucihKolicina
            Return MyBase.Channel.Prijenosnice_DonosNedostajucihKolicina(request)
        End Function
        
        ''' <summary>
        ''' Copies all fifteen arguments one-to-one into a PrijenosniceRequest and calls the service
        ''' synchronously. It returns retVal.SMessgae, and the integer retVal.odgovor goes out
        ''' through the odgovor parameter.
        ''' </summary>
        Public Function Prijenosnice_DonosNedostajucihKolicina(ByVal FirmaID As String, ByVal ZagID1 As Integer, ByVal ZagID2 As Integer, ByVal SkladID1 As Short, ByVal SkladID2 As Short, ByVal VS1 As Short, ByVal VS2 As Short, ByVal Datum As Date, ByVal xGNC As Short, ByVal xGK As Short, ByVal xGz As Short, ByVal NacinCijena As Short, ByVal Jezik As String, ByVal DTPolazno As System.Data.DataTable, ByVal NastaloOdZag As Integer, <System.Runtime.InteropServices.Out()> ByRef odgovor As Integer) As String
            Dim request As LineWin.CloudRMServisi.PrijenosniceRequest = New LineWin.CloudRMServisi.PrijenosniceRequest()
            request.FirmaID = FirmaID
            request.ZagID1 = ZagID1
            request.ZagID2 = ZagID2
            request.SkladID1 = SkladID1
            request.SkladID2 = SkladID2
            request.VS1 = VS1
            request.VS2 = VS2
            request.Datum = Datum
            request.xGNC = xGNC
            request.xGK = xGK
            request.xGz = xGz
            request.NacinCijena = NacinCijena
            request.Jezik = Jezik
            request.DTPolazno = DTPolazno
            request.NastaloOdZag = NastaloOdZag
            ' Goes through the interface member, so the call reaches MyBase.Channel by the same
            ' route as a caller using the request overload directly.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).Prijenosnice_DonosNedostajucihKolicina(request)
            ' odgovor is set from the response before the message is returned, so the caller gets
            ' both values from one call.
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Begins the transfer operation on the channel with an already built request. The callback
        ''' and state are passed through unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrijenosnice_DonosNedostajucihKolicina(ByVal request As LineWin.CloudRMServisi.PrijenosniceRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPrijenosnice_DonosNedostajucihKolicina
            Return MyBase.Channel.BeginPrijenosnice_DonosNedostajucihKolicina(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Loose-argument Begin overload. Its field mapping must match the synchronous overload, or
        ''' the two entry points will send different requests for the same arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrijenosnice_DonosNedostajucihKolicina(ByVal FirmaID As String, ByVal ZagID1 As Integer, ByVal ZagID2 As Integer, ByVal SkladID1 As Short, ByVal SkladID2 As Short, ByVal VS1 As Short, ByVal VS2 As Short, ByVal Datum As Date, ByVal xGNC As Short, ByVal xGK As Short, ByVal xGz As Short, ByVal NacinCijena As Short, ByVal Jezik As String, ByVal DTPolazno As System.Data.DataTable, ByVal NastaloOdZag As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.PrijenosniceRequest = New LineWin.CloudRMServisi.PrijenosniceRequest()
            inValue.FirmaID = FirmaID
            inValue.ZagID1 = ZagID1
            inValue.ZagID2 = ZagID2
            inValue.SkladID1 = SkladID1
            inValue.SkladID2 = SkladID2
            inValue.VS1 = VS1
            inValue.VS2 = VS2
            inValue.Datum = Datum
            inValue.xGNC = xGNC
            inValue.xGK = xGK
            inValue.xGz = xGz
            inValue.NacinCijena = NacinCijena
            inValue.Jezik = Jezik
            inValue.DTPolazno = DTPolazno
            inValue.NastaloOdZag = NastaloOdZag
            ' Routed through the interface member so the channel is reached in one place only.
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPrijenosnice_DonosNedostajucihKolicina(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginPrijenosnice_DonosNedostajucihKolicina call and returns the raw
        ''' ServisiResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrijenosnice_DonosNedostajucihKolicina(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPrijenosnice_DonosNedostajucihKolicina
            Return MyBase.Channel.EndPrijenosnice_DonosNedostajucihKolicina(result)
        End Function
        
        ''' <summary>
        ''' Unwraps the response the same way as the synchronous overload: the integer goes out
        ''' through odgovor and the SMessgae string is returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrijenosnice_DonosNedostajucihKolicina(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.Out()> ByRef odgovor As Integer) As String
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndPrijenosnice_DonosNedostajucihKolicina(result)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Unpacks a fifteen-element array in parameter order, from index 0 FirmaID through index
        ''' 14 NastaloOdZag. Under Option Strict each element is converted with CType: an element of
        ''' an unconvertible type throws InvalidCastException, and a Nothing element becomes 0 for
        ''' the numeric fields and the default Date for Datum.
        ''' </summary>
        Private Function OnBeginPrijenosnice_DonosNedostajucihKolicina(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID1 As Integer = CType(inValues(1),Integer)
            Dim ZagID2 As Integer = CType(inValues(2),Integer)
            Dim SkladID1 As Short = CType(inValues(3),Short)
            Dim SkladID2 As Short = CType(inValues(4),Short)
            Dim VS1 As Short = CType(inValues(5),Short)
            Dim VS2 As Short = CType(inValues(6),Short)
            Dim Datum As Date = CType(inValues(7),Date)
            Dim xGNC As Short = CType(inValues(8),Short)
            Dim xGK As Short = CType(inValues(9),Short)
            Dim xGz As Short = CType(inValues(10),Short)
            Dim NacinCijena As Short = CType(inValues(11),Short)
            Dim Jezik As String = CType(inValues(12),String)
            ' DTPolazno at index 13 is cast to DataTable. A Nothing element stays Nothing and is
            ' passed on as is.
            Dim DTPolazno As System.Data.DataTable = CType(inValues(13),System.Data.DataTable)
            Dim NastaloOdZag As Integer = CType(inValues(14),Integer)
            ' Starts the call with the unpacked values, in the same order as the loose-argument
            ' Begin overload's parameters.
            Return Me.BeginPrijenosnice_DonosNedostajucihKolicina(FirmaID, ZagID1, ZagID2, SkladID1, SkladID2, VS1, VS2, Datum, xGNC, xGK, xGz, NacinCijena, Jezik, DTPolazno, NastaloOdZag, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
