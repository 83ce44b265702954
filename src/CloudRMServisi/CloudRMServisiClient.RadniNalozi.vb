' A client proxy for a remote service, built on the ClientBase channel, that offers each operation
' in up to three calling styles. The plain synchronous wrappers copy loose arguments into a
' request message object, call the operation through the interface, and return the response fields
' as a return value plus ByRef outputs. Begin/End pairs give the same call in the IAsyncResult
' pattern. The event-based ...Async methods hand ClientBase.InvokeAsync three delegates: one
' unpacks a positional object array into a Begin call, one turns an End call back into an object
' array, and one raises the Completed event. Those delegates are cached lazily in per-operation
' fields, and the array order must agree at every step.
Imports System.ServiceModel

Namespace CloudRMServisi
    
    Partial Public Class CloudRMServisiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi)
        Implements LineWin.CloudRMServisi.ICloudRMServisi

        ''' <summary>
        ''' Runs as the InvokeAsync completion callback, which ClientBase posts back to the caller's
        ''' synchronization context. If nobody has subscribed, the results are dropped silently.
        ''' </summary>
        Private Sub OnRascjep_OstaliPoDefinicijiCompleted(ByVal state As Object)
            If (Not (Me.Rascjep_OstaliPoDefinicijiCompletedEvent) Is Nothing) Then
                ' The state object is always the InvokeAsyncCompletedEventArgs that ClientBase
                ' built. Its Results array is whatever the matching OnEnd delegate returned, and
                ' Error holds any exception thrown while ending the call.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. Typed
                ' access to Results is left to the event-args class.
                RaiseEvent Rascjep_OstaliPoDefinicijiCompleted(Me, New Rascjep_OstaliPoDefinicijiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes a Nothing userState. Callers that start overlapping
        ''' calls and need to tell their completions apart should use the overload that takes a
        ''' userState.
        ''' </summary>
        Public Overloads Sub Rascjep_OstaliPoDefinicijiAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date)
            Me.Rascjep_OstaliPoDefinicijiAsync(FirmaID, ZagID, Skladiste, Datum_NaDan, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking. Completion is reported only through the
        ''' Rascjep_OstaliPoDefinicijiCompleted event, never as a return value.
        ''' </summary>
        Public Overloads Sub Rascjep_OstaliPoDefinicijiAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date, ByVal userState As Object)
            ' Each of the three delegates is created on the first call and reused afterwards, so
            ' repeated calls allocate no new delegates. The same check is repeated per operation
            ' below.
            If (Me.onBeginRascjep_OstaliPoDefinicijiDelegate Is Nothing) Then
                Me.onBeginRascjep_OstaliPoDefinicijiDelegate = AddressOf Me.OnBeginRascjep_OstaliPoDefiniciji
            End If
            If (Me.onEndRascjep_OstaliPoDefinicijiDelegate Is Nothing) Then
                Me.onEndRascjep_OstaliPoDefinicijiDelegate = AddressOf Me.OnEndRascjep_OstaliPoDefiniciji
            End If
            If (Me.onRascjep_OstaliPoDefinicijiCompletedDelegate Is Nothing) Then
                Me.onRascjep_OstaliPoDefinicijiCompletedDelegate = AddressOf Me.OnRascjep_OstaliPoDefinicijiCompleted
            End If
            ' The order {FirmaID, ZagID, Skladiste, Datum_NaDan} is a contract with the begin
            ' delegate, which reads the values back by index. Reordering this array without
            ' changing that reader would pass wrong values to the service.
            MyBase.InvokeAsync(Me.onBeginRascjep_OstaliPoDefinicijiDelegate, New Object() {FirmaID, ZagID, Skladiste, Datum_NaDan}, Me.onEndRascjep_OstaliPoDefinicijiDelegate, Me.onRascjep_OstaliPoDefinicijiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract form of LoadZagRN that implements the interface member. It forwards the
        ''' whole ServisiRequestID to the channel, so faults and communication errors from the
        ''' remote call surface here as exceptions.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadZagRN(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDS Implements LineWin.CloudRMServisi.ICloudRMServisi.LoadZagRN
            Return MyBase.Channel.LoadZagRN(request)
        End Function
        
        ''' <summary>
        ''' Convenience form: builds a ServisiRequestID from FirmaID and ID, returns the response's
        ''' sOdgovor text, and hands back the DataSet through xDS. For example, LoadZagRN("F1", 42,
        ''' ds) sends FirmaID "F1" and ID 42.
        ''' </summary>
        Public Function LoadZagRN(ByVal FirmaID As String, ByVal ID As Integer, ByRef xDS As System.Data.DataSet) As String
            Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            ' Casting Me to the interface routes the call to the Implements member that takes the
            ' request object, which then goes to the channel.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDS = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).LoadZagRN(inValue)
            ' Whatever the caller passed in xDS is replaced by the DataSet from the response.
            xDS = retVal.xDS
            Return retVal.sOdgovor
        End Function
        
        ''' <summary>
        ''' Starts LoadZagRN asynchronously with a prebuilt request. The IAsyncResult must later be
        ''' passed to EndLoadZagRN on this same client to collect the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLoadZagRN(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginLoadZagRN
            Return MyBase.Channel.BeginLoadZagRN(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Begin form that builds the request from loose arguments. OnBeginLoadZagRN calls this
        ''' overload when InvokeAsync starts the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLoadZagRN(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            ' Goes through the interface so that the request-object Begin overload, and from it
            ' the channel, is used.
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginLoadZagRN(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the asynchronous call and returns the full response message. Any fault from the
        ''' service is rethrown here rather than at Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLoadZagRN(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDS Implements LineWin.CloudRMServisi.ICloudRMServisi.EndLoadZagRN
            Return MyBase.Channel.EndLoadZagRN(result)
        End Function
        
        ''' <summary>
        ''' Splits the response the same way the synchronous wrapper does: the DataSet goes to xDS
        ''' and the sOdgovor text is the return value.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLoadZagRN(ByVal result As System.IAsyncResult, ByRef xDS As System.Data.DataSet) As String
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDS = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndLoadZagRN(result)
            xDS = retVal.xDS
            Return retVal.sOdgovor
        End Function
        
        ''' <summary>
        ''' Begin delegate for InvokeAsync. Index 0 must be the FirmaID string and index 1 the boxed
        ''' Integer ID, matching the array built in LoadZagRNAsync.
        ''' </summary>
        Private Function OnBeginLoadZagRN(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' With the array {"F1", 42} from LoadZagRNAsync, this unboxes 42 back to the Integer
            ' ID.
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginLoadZagRN(FirmaID, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate for InvokeAsync. It collects the response and packs it into the object
        ''' array that becomes the Results of the Completed event.
        ''' </summary>
        Private Function OnEndLoadZagRN(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization returns the type's default, Nothing for a DataSet,
            ' so the ByRef local starts out defined before End fills it.
            Dim xDS As System.Data.DataSet = Me.GetDefaultValueForInitialization(Of System.Data.DataSet)()
            Dim sOdgovor As String = Me.EndLoadZagRN(result, xDS)
            ' The ByRef output comes first and the return value last. So Results(0) is the DataSet
            ' and Results(1) the sOdgovor text. The same rule holds in each OnEnd below.
            Return New Object() {xDS, sOdgovor}
        End Function
        
        ''' <summary>
        ''' Raises LoadZagRNCompleted with the array from OnEndLoadZagRN. If the call failed, Error
        ''' is set, and reading the results is up to the event-args class.
        ''' </summary>
        Private Sub OnLoadZagRNCompleted(ByVal state As Object)
            If (Not (Me.LoadZagRNCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent LoadZagRNCompleted(Me, New LoadZagRNCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts LoadZagRN without a userState, so handlers see Nothing in UserState.
        ''' </summary>
        Public Overloads Sub LoadZagRNAsync(ByVal FirmaID As String, ByVal ID As Integer)
            Me.LoadZagRNAsync(FirmaID, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point. It returns at once, and the DataSet and text arrive later
        ''' through LoadZagRNCompleted.
        ''' </summary>
        Public Overloads Sub LoadZagRNAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginLoadZagRNDelegate Is Nothing) Then
                Me.onBeginLoadZagRNDelegate = AddressOf Me.OnBeginLoadZagRN
            End If
            If (Me.onEndLoadZagRNDelegate Is Nothing) Then
                Me.onEndLoadZagRNDelegate = AddressOf Me.OnEndLoadZagRN
            End If
            If (Me.onLoadZagRNCompletedDelegate Is Nothing) Then
                Me.onLoadZagRNCompletedDelegate = AddressOf Me.OnLoadZagRNCompleted
            End If
            ' Only two inputs are packed, {FirmaID, ID}. OnBeginLoadZagRN reads exactly indexes 0
            ' and 1.
            MyBase.InvokeAsync(Me.onBeginLoadZagRNDelegate, New Object() {FirmaID, ID}, Me.onEndLoadZagRNDelegate, Me.onLoadZagRNCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract form of RadniNalog_GridCijepanjeNaloga that forwards a ServisiRequestID
        ''' to the channel and returns a ServisiResponseDT.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RadniNalog_GridCijepanjeNaloga(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.RadniNalog_GridCijepanjeNaloga
            Return MyBase.Channel.RadniNalog_GridCijepanjeNaloga(request)
        End Function
        
        ''' <summary>
        ''' Unlike LoadZagRN, here the table is the return value and the text is the ByRef output.
        ''' The service's XDT becomes the result and sOdgovor is copied into the caller's variable.
        ''' </summary>
        Public Function RadniNalog_GridCijepanjeNaloga(ByVal FirmaID As String, ByVal ID As Integer, ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            ' Calls through the interface so that the request-object overload and the channel
            ' handle it.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).RadniNalog_GridCijepanjeNaloga(inValue)
            sOdgovor = retVal.sOdgovor
            ' The returned DataTable is whatever object the response carries. This wrapper does
            ' not copy it.
            Return retVal.XDT
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRadniNalog_GridCijepanjeNaloga(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginRadniNalog_GridCijepanjeNaloga
            Return MyBase.Channel.BeginRadniNalog_GridCijepanjeNaloga(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Begin form with loose arguments. It packs FirmaID and ID into a ServisiRequestID exactly
        ''' as the synchronous form does.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRadniNalog_GridCijepanjeNaloga(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginRadniNalog_GridCijepanjeNaloga(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRadniNalog_GridCijepanjeNaloga(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndRadniNalog_GridCijepanjeNaloga
            Return MyBase.Channel.EndRadniNalog_GridCijepanjeNaloga(result)
        End Function
        
        ''' <summary>
        ''' Ends the call and splits the ServisiResponseDT: sOdgovor goes to the ByRef argument and
        ''' the DataTable is returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRadniNalog_GridCijepanjeNaloga(ByVal result As System.IAsyncResult, ByRef sOdgovor As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndRadniNalog_GridCijepanjeNaloga(result)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Begin delegate. It expects {FirmaID As String, ID As Integer} in that order, as built by
        ''' RadniNalog_GridCijepanjeNalogaAsync.
        ''' </summary>
        Private Function OnBeginRadniNalog_GridCijepanjeNaloga(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginRadniNalog_GridCijepanjeNaloga(FirmaID, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate. sOdgovor starts as Nothing, the default for String, and is overwritten by
        ''' the End call.
        ''' </summary>
        Private Function OnEndRadniNalog_GridCijepanjeNaloga(ByVal result As System.IAsyncResult) As Object()
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataTable = Me.EndRadniNalog_GridCijepanjeNaloga(result, sOdgovor)
            ' The ByRef output sOdgovor goes first and the returned DataTable second. This order
            ' is the reverse of LoadZagRN's array because the roles of table and text are swapped.
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises RadniNalog_GridCijepanjeNalogaCompleted with the {sOdgovor, DataTable} results,
        ''' but only when a handler is attached.
        ''' </summary>
        Private Sub OnRadniNalog_GridCijepanjeNalogaCompleted(ByVal state As Object)
            If (Not (Me.RadniNalog_GridCijepanjeNalogaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent RadniNalog_GridCijepanjeNalogaCompleted(Me, New RadniNalog_GridCijepanjeNalogaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload with no userState. It forwards Nothing as the state.
        ''' </summary>
        Public Overloads Sub RadniNalog_GridCijepanjeNalogaAsync(ByVal FirmaID As String, ByVal ID As Integer)
            Me.RadniNalog_GridCijepanjeNalogaAsync(FirmaID, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates and caches the three delegates for this operation, then starts the call
        ''' through InvokeAsync.
        ''' </summary>
        Public Overloads Sub RadniNalog_GridCijepanjeNalogaAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginRadniNalog_GridCijepanjeNalogaDelegate Is Nothing) Then
                Me.onBeginRadniNalog_GridCijepanjeNalogaDelegate = AddressOf Me.OnBeginRadniNalog_GridCijepanjeNaloga
            End If
            If (Me.onEndRadniNalog_GridCijepanjeNalogaDelegate Is Nothing) Then
                Me.onEndRadniNalog_GridCijepanjeNalogaDelegate = AddressOf Me.OnEndRadniNalog_GridCijepanjeNaloga
            End If
            If (Me.onRadniNalog_GridCijepanjeNalogaCompletedDelegate Is Nothing) Then
                Me.onRadniNalog_GridCijepanjeNalogaCompletedDelegate = AddressOf Me.OnRadniNalog_GridCijepanjeNalogaCompleted
            End If
            ' {FirmaID, ID} must stay in this order for OnBeginRadniNalog_GridCijepanjeNaloga.
            MyBase.InvokeAsync(Me.onBeginRadniNalog_GridCijepanjeNalogaDelegate, New Object() {FirmaID, ID}, Me.onEndRadniNalog_GridCijepanjeNalogaDelegate, Me.onRadniNalog_GridCijepanjeNalogaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract form that sends a ServisiRequest, carrying a FirmaID and a DataTable,
        ''' and returns a ServisiResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RadniNalozi_CijepanjePostojeceg(ByVal request As LineWin.CloudRMServisi.ServisiRequest) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.RadniNalozi_CijepanjePostojeceg
            Return MyBase.Channel.RadniNalozi_CijepanjePostojeceg(request)
        End Function
        
        ''' <summary>
        ''' Sends the caller's DataTable in xDT. The Integer odgovor from the response comes back
        ''' through the ByRef argument, and the SMessgae text is returned.
        ''' </summary>
        Public Function RadniNalozi_CijepanjePostojeceg(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByRef odgovor As Integer) As String
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest = New LineWin.CloudRMServisi.ServisiRequest()
            inValue.FirmaID = FirmaID
            inValue.xDT = xDT
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).RadniNalozi_CijepanjePostojeceg(inValue)
            ' odgovor is overwritten with the value from the response, so any value the caller set
            ' before the call is lost.
            odgovor = retVal.odgovor
            ' The response field is named SMessgae, and that exact name must be kept wherever it
            ' is referenced.
            Return retVal.SMessgae
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRadniNalozi_CijepanjePostojeceg(ByVal request As LineWin.CloudRMServisi.ServisiRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginRadniNalozi_CijepanjePostojeceg
            Return MyBase.Channel.BeginRadniNalozi_CijepanjePostojeceg(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Begin form that wraps FirmaID and the DataTable into a ServisiRequest before starting
        ''' the channel call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRadniNalozi_CijepanjePostojeceg(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest = New LineWin.CloudRMServisi.ServisiRequest()
            inValue.FirmaID = FirmaID
            inValue.xDT = xDT
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginRadniNalozi_CijepanjePostojeceg(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRadniNalozi_CijepanjePostojeceg(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.EndRadniNalozi_CijepanjePostojeceg
            Return MyBase.Channel.EndRadniNalozi_CijepanjePostojeceg(result)
        End Function
        
        ''' <summary>
        ''' Ends the call, puts the Integer odgovor in the ByRef argument and returns the SMessgae
        ''' text.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRadniNalozi_CijepanjePostojeceg(ByVal result As System.IAsyncResult, ByRef odgovor As Integer) As String
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndRadniNalozi_CijepanjePostojeceg(result)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Begin delegate. Index 0 is the FirmaID string and index 1 the DataTable, as packed by
        ''' RadniNalozi_CijepanjePostojecegAsync.
        ''' </summary>
        Private Function OnBeginRadniNalozi_CijepanjePostojeceg(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' The DataTable travels through the object array as a reference, so the same table
            ' object reaches the request.
            Dim xDT As System.Data.DataTable = CType(inValues(1),System.Data.DataTable)
            Return Me.BeginRadniNalozi_CijepanjePostojeceg(FirmaID, xDT, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate that returns {odgovor, sMessgae}: the ByRef Integer first and the returned
        ''' text second.
        ''' </summary>
        Private Function OnEndRadniNalozi_CijepanjePostojeceg(ByVal result As System.IAsyncResult) As Object()
            ' odgovor starts at 0, the Integer default, and End replaces it with the service's
            ' value.
            Dim odgovor As Integer = Me.GetDefaultValueForInitialization(Of Integer)()
            Dim sMessgae As String = Me.EndRadniNalozi_CijepanjePostojeceg(result, odgovor)
            ' The Integer is boxed here, so Results(0) holds a boxed Integer and Results(1) the
            ' message string.
            Return New Object() {odgovor, sMessgae}
        End Function
        
        ''' <summary>
        ''' Raises RadniNalozi_CijepanjePostojecegCompleted with the {odgovor, sMessgae} array, if
        ''' anyone is subscribed.
        ''' </summary>
        Private Sub OnRadniNalozi_CijepanjePostojecegCompleted(ByVal state As Object)
            If (Not (Me.RadniNalozi_CijepanjePostojecegCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent RadniNalozi_CijepanjePostojecegCompleted(Me, New RadniNalozi_CijepanjePostojecegCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with Nothing as userState.
        ''' </summary>
        Public Overloads Sub RadniNalozi_CijepanjePostojecegAsync(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable)
            Me.RadniNalozi_CijepanjePostojecegAsync(FirmaID, xDT, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form. The DataTable is not sent until InvokeAsync runs the begin delegate,
        ''' so it reaches the service in whatever state it has at that moment.
        ''' </summary>
        Public Overloads Sub RadniNalozi_CijepanjePostojecegAsync(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal userState As Object)
            If (Me.onBeginRadniNalozi_CijepanjePostojecegDelegate Is Nothing) Then
                Me.onBeginRadniNalozi_CijepanjePostojecegDelegate = AddressOf Me.OnBeginRadniNalozi_CijepanjePostojeceg
            End If
            If (Me.onEndRadniNalozi_CijepanjePostojecegDelegate Is Nothing) Then
                Me.onEndRadniNalozi_CijepanjePostojecegDelegate = AddressOf Me.OnEndRadniNalozi_CijepanjePostojeceg
            End If
            If (Me.onRadniNalozi_CijepanjePostojecegCompletedDelegate Is Nothing) Then
                Me.onRadniNalozi_CijepanjePostojecegCompletedDelegate = AddressOf Me.OnRadniNalozi_CijepanjePostojecegCompleted
            End If
            ' Packs {FirmaID, xDT}. The index order is read back in
            ' OnBeginRadniNalozi_CijepanjePostojeceg.
            MyBase.InvokeAsync(Me.onBeginRadniNalozi_CijepanjePostojecegDelegate, New Object() {FirmaID, xDT}, Me.onEndRadniNalozi_CijepanjePostojecegDelegate, Me.onRadniNalozi_CijepanjePostojecegCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract form of RadniNalozi_RasporedMaterijala. It uses the same
        ''' ServisiRequest/ServisiResponse shapes as RadniNalozi_CijepanjePostojeceg, but calls a
        ''' different service operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RadniNalozi_RasporedMaterijala(ByVal request As LineWin.CloudRMServisi.ServisiRequest) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.RadniNalozi_RasporedMaterijala
            Return MyBase.Channel.RadniNalozi_RasporedMaterijala(request)
        End Function
        
        ''' <summary>
        ''' Sends FirmaID and the DataTable. The Integer odgovor comes back through the ByRef
        ''' argument and the SMessgae text is returned.
        ''' </summary>
        Public Function RadniNalozi_RasporedMaterijala(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByRef odgovor As Integer) As String
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest = New LineWin.CloudRMServisi.ServisiRequest()
            inValue.FirmaID = FirmaID
            inValue.xDT = xDT
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).RadniNalozi_RasporedMaterijala(inValue)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRadniNalozi_RasporedMaterijala(ByVal request As LineWin.CloudRMServisi.ServisiRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginRadniNalozi_RasporedMaterijala
            Return MyBase.Channel.BeginRadniNalozi_RasporedMaterijala(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Begin form that builds the ServisiRequest from FirmaID and xDT, then starts the call
        ''' through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRadniNalozi_RasporedMaterijala(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest = New LineWin.CloudRMServisi.ServisiRequest()
            inValue.FirmaID = FirmaID
            inValue.xDT = xDT
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginRadniNalozi_RasporedMaterijala(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRadniNalozi_RasporedMaterijala(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.EndRadniNalozi_RasporedMaterijala
            Return MyBase.Channel.EndRadniNalozi_RasporedMaterijala(result)
        End Function
        
        ''' <summary>
        ''' Ends the call, copies odgovor to the ByRef argument and returns SMessgae.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRadniNalozi_RasporedMaterijala(ByVal result As System.IAsyncResult, ByRef odgovor As Integer) As String
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndRadniNalozi_RasporedMaterijala(result)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Begin delegate that reads {FirmaID, xDT} by position from the array built in
        ''' RadniNalozi_RasporedMaterijalaAsync.
        ''' </summary>
        Private Function OnBeginRadniNalozi_RasporedMaterijala(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xDT As System.Data.DataTable = CType(inValues(1),System.Data.DataTable)
            Return Me.BeginRadniNalozi_RasporedMaterijala(FirmaID, xDT, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate. odgovor starts at 0 and is replaced by the End call.
        ''' </summary>
        Private Function OnEndRadniNalozi_RasporedMaterijala(ByVal result As System.IAsyncResult) As Object()
            Dim odgovor As Integer = Me.GetDefaultValueForInitialization(Of Integer)()
            Dim sMessgae As String = Me.EndRadniNalozi_RasporedMaterijala(result, odgovor)
            ' Results order is {odgovor, sMessgae}: the ByRef Integer first, then the returned
            ' text.
            Return New Object() {odgovor, sMessgae}
        End Function
        
        ''' <summary>
        ''' Raises RadniNalozi_RasporedMaterijalaCompleted only when a handler is attached.
        ''' Otherwise the results are discarded.
        ''' </summary>
        Private Sub OnRadniNalozi_RasporedMaterijalaCompleted(ByVal state As Object)
            If (Not (Me.RadniNalozi_RasporedMaterijalaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent RadniNalozi_RasporedMaterijalaCompleted(Me, New RadniNalozi_RasporedMaterijalaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call without a userState.
        ''' </summary>
        Public Overloads Sub RadniNalozi_RasporedMaterijalaAsync(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable)
            Me.RadniNalozi_RasporedMaterijalaAsync(FirmaID, xDT, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on first use and starts the call through InvokeAsync.
        ''' </summary>
        Public Overloads Sub RadniNalozi_RasporedMaterijalaAsync(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal userState As Object)
            If (Me.onBeginRadniNalozi_RasporedMaterijalaDelegate Is Nothing) Then
                Me.onBeginRadniNalozi_RasporedMaterijalaDelegate = AddressOf Me.OnBeginRadniNalozi_RasporedMaterijala
            End If
            If (Me.onEndRadniNalozi_RasporedMaterijalaDelegate Is Nothing) Then
                Me.onEndRadniNalozi_RasporedMaterijalaDelegate = AddressOf Me.OnEndRadniNalozi_RasporedMaterijala
            End If
            If (Me.onRadniNalozi_RasporedMaterijalaCompletedDelegate Is Nothing) Then
                Me.onRadniNalozi_RasporedMaterijalaCompletedDelegate = AddressOf Me.OnRadniNalozi_RasporedMaterijalaCompleted
            End If
            ' The array order {FirmaID, xDT} must match OnBeginRadniNalozi_RasporedMaterijala.
            MyBase.InvokeAsync(Me.onBeginRadniNalozi_RasporedMaterijalaDelegate, New Object() {FirmaID, xDT}, Me.onEndRadniNalozi_RasporedMaterijalaDelegate, Me.onRadniNalozi_RasporedMaterijalaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract form that sends a ServisiRequest4, which carries four fields, and
        ''' returns a ServisiResponseDT.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridPomocneEvidencije(ByVal request As LineWin.CloudRMServisi.ServisiRequest4) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.PopulateGridPomocneEvidencije
            Return MyBase.Channel.PopulateGridPomocneEvidencije(request)
        End Function
        
        ''' <summary>
        ''' Sends FirmaID, SerBr, Sifra and the Short TipEvidencije. It returns the response's XDT
        ''' table and copies sOdgovor into the ByRef argument.
        ''' </summary>
        Public Function PopulateGridPomocneEvidencije(ByVal FirmaID As String, ByVal SerBr As String, ByVal Sifra As String, ByVal TipEvidencije As Short, ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest4 = New LineWin.CloudRMServisi.ServisiRequest4()
            inValue.FirmaID = FirmaID
            inValue.SerBr = SerBr
            inValue.Sifra = Sifra
            ' TipEvidencije is a Short. Callers passing a larger Integer with Option Strict off
            ' get a narrowing conversion, which throws OverflowException when the value is outside
            ' the Short range.
            inValue.TipEvidencije = TipEvidencije
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).PopulateGridPomocneEvidencije(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridPomocneEvidencije(ByVal request As LineWin.CloudRMServisi.ServisiRequest4, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPopulateGridPomocneEvidencije
            Return MyBase.Channel.BeginPopulateGridPomocneEvidencije(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Begin form that fills all four ServisiRequest4 fields, in the same way as the
        ''' synchronous wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridPomocneEvidencije(ByVal FirmaID As String, ByVal SerBr As String, ByVal Sifra As String, ByVal TipEvidencije As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest4 = New LineWin.CloudRMServisi.ServisiRequest4()
            inValue.FirmaID = FirmaID
            inValue.SerBr = SerBr
            inValue.Sifra = Sifra
            inValue.TipEvidencije = TipEvidencije
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPopulateGridPomocneEvidencije(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridPomocneEvidencije(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPopulateGridPomocneEvidencije
            Return MyBase.Channel.EndPopulateGridPomocneEvidencije(result)
        End Function
        
        ''' <summary>
        ''' Ends the call. sOdgovor goes to the ByRef argument and the DataTable is returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridPomocneEvidencije(ByVal result As System.IAsyncResult, ByRef sOdgovor As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndPopulateGridPomocneEvidencije(result)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Begin delegate with four positional inputs: 0 FirmaID, 1 SerBr, 2 Sifra, 3
        ''' TipEvidencije.
        ''' </summary>
        Private Function OnBeginPopulateGridPomocneEvidencije(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim SerBr As String = CType(inValues(1),String)
            Dim Sifra As String = CType(inValues(2),String)
            ' Index 3 holds a boxed Short, taken from the Short parameter of
            ' PopulateGridPomocneEvidencijeAsync, so the conversion back to Short is exact.
            Dim TipEvidencije As Short = CType(inValues(3),Short)
            Return Me.BeginPopulateGridPomocneEvidencije(FirmaID, SerBr, Sifra, TipEvidencije, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate. sOdgovor starts as Nothing and is filled by the End call.
        ''' </summary>
        Private Function OnEndPopulateGridPomocneEvidencije(ByVal result As System.IAsyncResult) As Object()
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataTable = Me.EndPopulateGridPomocneEvidencije(result, sOdgovor)
            ' Results order is {sOdgovor, DataTable}: the ByRef text first, then the returned
            ' table.
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PopulateGridPomocneEvidencijeCompleted with the results, if a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnPopulateGridPomocneEvidencijeCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridPomocneEvidencijeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridPomocneEvidencijeCompleted(Me, New PopulateGridPomocneEvidencijeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without a userState. It passes Nothing on.
        ''' </summary>
        Public Overloads Sub PopulateGridPomocneEvidencijeAsync(ByVal FirmaID As String, ByVal SerBr As String, ByVal Sifra As String, ByVal TipEvidencije As Short)
            Me.PopulateGridPomocneEvidencijeAsync(FirmaID, SerBr, Sifra, TipEvidencije, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the three cached delegates on first use, then hands the four inputs to
        ''' InvokeAsync.
        ''' </summary>
        Public Overloads Sub PopulateGridPomocneEvidencijeAsync(ByVal FirmaID As String, ByVal SerBr As String, ByVal Sifra As String, ByVal TipEvidencije As Short, ByVal userState As Object)
            If (Me.onBeginPopulateGridPomocneEvidencijeDelegate Is Nothing) Then
                Me.onBeginPopulateGridPomocneEvidencijeDelegate = AddressOf Me.OnBeginPopulateGridPomocneEvidencije
            End If
            If (Me.onEndPopulateGridPomocneEvidencijeDelegate Is Nothing) Then
                Me.onEndPopulateGridPomocneEvidencijeDelegate = AddressOf Me.OnEndPopulateGridPomocneEvidencije
            End If
            If (Me.onPopulateGridPomocneEvidencijeCompletedDelegate Is Nothing) Then
                Me.onPopulateGridPomocneEvidencijeCompletedDelegate = AddressOf Me.OnPopulateGridPomocneEvidencijeCompleted
            End If
            ' The order {FirmaID, SerBr, Sifra, TipEvidencije} must match the indexes read in
            ' OnBeginPopulateGridPomocneEvidencije.
            MyBase.InvokeAsync(Me.onBeginPopulateGridPomocneEvidencijeDelegate, New Object() {FirmaID, SerBr, Sifra, TipEvidencije}, Me.onEndPopulateGridPomocneEvidencijeDelegate, Me.onPopulateGridPomocneEvidencijeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike the operations above, this one takes its arguments directly instead of a request
        ''' message object. It returns the service's String result unchanged.
        ''' </summary>
        Public Function PRI_RasporedZavisnihTroskova(ByVal FirmaID As String, ByVal otacZagID As Integer, ByVal Vrsta As Short) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.PRI_RasporedZavisnihTroskova
            Return MyBase.Channel.PRI_RasporedZavisnihTroskova(FirmaID, otacZagID, Vrsta)
        End Function
        
        ''' <summary>
        ''' Begin form that passes FirmaID, otacZagID and Vrsta straight to the channel along with
        ''' the callback and state.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPRI_RasporedZavisnihTroskova(ByVal FirmaID As String, ByVal otacZagID As Integer, ByVal Vrsta As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPRI_RasporedZavisnihTroskova
            Return MyBase.Channel.BeginPRI_RasporedZavisnihTroskova(FirmaID, otacZagID, Vrsta, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the call and returns its String result. Service faults are rethrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPRI_RasporedZavisnihTroskova(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPRI_RasporedZavisnihTroskova
            Return MyBase.Channel.EndPRI_RasporedZavisnihTroskova(result)
        End Function
        
        ''' <summary>
        ''' Begin delegate for InvokeAsync that unpacks three positional inputs: 0 FirmaID, 1
        ''' otacZagID, 2 Vrsta.
        ''' </summary>
        Private Function OnBeginPRI_RasporedZavisnihTroskova(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim otacZagID As Integer = CType(inValues(1),Integer)
            ' Vrsta is read back as a Short, so the value stored at index 2 must be a boxed Short.
            ' Any other boxed type fails this conversion.
            Dim Vrsta As Short = CType(inValues(2),Short)
            Return Me.BeginPRI_RasporedZavisnihTroskova(FirmaID, otacZagID, Vrsta, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
