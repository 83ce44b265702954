' Calls ICloudRM report operations through a WCF ClientBase proxy in three styles: blocking calls
' forwarded to MyBase.Channel, Begin/End pairs for the IAsyncResult pattern, and XxxAsync methods
' that report back through XxxCompleted events. The event style chains the other two. XxxAsync
' boxes its arguments into an Object array for ClientBase.InvokeAsync, OnBegin unpacks that array
' into the Begin call, OnEnd packs {message, DataSet}, and OnCompleted raises the typed event.
' Delegates are cached in per-instance fields on first use. The array indexes each XxxAsync writes
' must match the ones its OnBegin reads.
Namespace CloudRM
    
    Partial Public Class CloudRMClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM)
        Implements LineWin.CloudRM.ICloudRM
        
        ''' <summary>
        ''' Begin delegate that InvokeAsync calls for PrintReports. inValues is the array built by
        ''' PrintReportsAsync: index 0 is FirmaID, 1 is RMZ_ID and 2 is xSort. If that order
        ''' changed, these casts would fail or would send swapped values to the service.
        ''' </summary>
        Private Function OnBeginPrintReports(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' Unboxes the Integer that PrintReportsAsync boxed when it put RMZ_ID into the Object
            ' array.
            Dim RMZ_ID As Integer = CType(inValues(1),Integer)
            Dim xSort As String = CType(inValues(2),String)
            ' The IAsyncResult returned here is what InvokeAsync later hands to the OnEnd delegate
            ' to finish the call.
            Return Me.BeginPrintReports(FirmaID, RMZ_ID, xSort, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate, run when the channel operation completes. It collects the out message and
        ''' the DataSet and returns them as an Object array, which InvokeAsync places in
        ''' InvokeAsyncCompletedEventArgs.Results.
        ''' </summary>
        Private Function OnEndPrintReports(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization(Of String) yields Nothing, the default for String.
            ' It only gives the ByRef argument a value before EndPrintReports overwrites it.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndPrintReports(result, sMessage)
            ' The message comes first and the DataSet second. Whatever reads e.Results in the
            ' completed event arguments sees this order, so swapping it would swap what handlers
            ' get.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Completion delegate. InvokeAsync calls it with its InvokeAsyncCompletedEventArgs as
        ''' state after the End step has run or failed.
        ''' </summary>
        Private Sub OnPrintReportsCompleted(ByVal state As Object)
            ' PrintReportsCompletedEvent is the backing field VB creates for the
            ' PrintReportsCompleted event. It is Nothing while no handler is attached, and in that
            ' case the result is dropped without building event arguments.
            If (Not (Me.PrintReportsCompletedEvent) Is Nothing) Then
                ' The cast expects the state object InvokeAsync supplies. Its Results, Error,
                ' Cancelled and UserState are copied into the operation's own event argument type.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                ' When the Begin or End step threw, e.Error carries the exception instead of
                ' results. Handlers therefore check Error and Cancelled before reading the
                ' DataSet.
                RaiseEvent PrintReportsCompleted(Me, New PrintReportsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state. It passes Nothing, so concurrent calls cannot be told apart
        ''' by e.UserState in the handler.
        ''' </summary>
        Public Overloads Sub PrintReportsAsync(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal xSort As String)
            Me.PrintReportsAsync(FirmaID, RMZ_ID, xSort, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts PrintReports without blocking, and the results arrive only through
        ''' PrintReportsCompleted. Each of the three delegates is created on the first call and kept
        ''' in a field, so later calls reuse the same instances.
        ''' </summary>
        Public Overloads Sub PrintReportsAsync(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal xSort As String, ByVal userState As Object)
            If (Me.onBeginPrintReportsDelegate Is Nothing) Then
                Me.onBeginPrintReportsDelegate = AddressOf Me.OnBeginPrintReports
            End If
            If (Me.onEndPrintReportsDelegate Is Nothing) Then
                Me.onEndPrintReportsDelegate = AddressOf Me.OnEndPrintReports
            End If
            If (Me.onPrintReportsCompletedDelegate Is Nothing) Then
                Me.onPrintReportsCompletedDelegate = AddressOf Me.OnPrintReportsCompleted
            End If
            ' The array order {FirmaID, RMZ_ID, xSort} defines the indexes OnBeginPrintReports
            ' reads. userState passes through unchanged to e.UserState.
            Me.InvokeAsync(Me.onBeginPrintReportsDelegate, New Object() {FirmaID, RMZ_ID, xSort}, Me.onEndPrintReportsDelegate, Me.onPrintReportsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract form of the operation: the whole request object goes to the channel and
        ''' the whole RobnoResponseDS comes back. EditorBrowsable Advanced hides it from
        ''' IntelliSense by default so the scalar overload below is offered instead.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PrintReportsKalkulacija(ByVal request As LineWin.CloudRM.RobnoPrintReports2Req) As LineWin.CloudRM.RobnoResponseDS Implements LineWin.CloudRM.ICloudRM.PrintReportsKalkulacija
            Return MyBase.Channel.PrintReportsKalkulacija(request)
        End Function
        
        ''' <summary>
        ''' Scalar wrapper. It builds a RobnoPrintReports2Req from the four inputs, calls the
        ''' message-contract overload through the interface, then splits the response into the ByRef
        ''' message and the returned DataSet.
        ''' </summary>
        Public Function PrintReportsKalkulacija(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal xSort As String, ByVal PodVD As Short, ByRef sMessage As String) As System.Data.DataSet
            ' A new request object is built on every call, so no state is carried between calls.
            Dim inValue As LineWin.CloudRM.RobnoPrintReports2Req = New LineWin.CloudRM.RobnoPrintReports2Req()
            inValue.FirmaID = FirmaID
            inValue.RMZ_ID = RMZ_ID
            inValue.xSort = xSort
            inValue.PodVD = PodVD
            ' Casting Me to ICloudRM binds to the interface member, which is the request-taking
            ' overload above, not this scalar overload.
            Dim retVal As LineWin.CloudRM.RobnoResponseDS = CType(Me,LineWin.CloudRM.ICloudRM).PrintReportsKalkulacija(inValue)
            ' Both members of retVal are read without a Nothing check, so this expects the channel
            ' to return a response object; a Nothing response raises NullReferenceException here.
            sMessage = retVal.sMessage
            Return retVal.returnDS
        End Function
        
        ''' <summary>
        ''' Starts the message-contract call on the channel. The IAsyncResult returned here must
        ''' later be passed to EndPrintReportsKalkulacija.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrintReportsKalkulacija(ByVal request As LineWin.CloudRM.RobnoPrintReports2Req, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPrintReportsKalkulacija
            Return MyBase.Channel.BeginPrintReportsKalkulacija(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Scalar Begin overload. It packs the request the same way as the synchronous wrapper, so
        ''' the two field lists must be kept in step. Its result is collected with the scalar
        ''' EndPrintReportsKalkulacija.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrintReportsKalkulacija(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal xSort As String, ByVal PodVD As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM.RobnoPrintReports2Req = New LineWin.CloudRM.RobnoPrintReports2Req()
            inValue.FirmaID = FirmaID
            inValue.RMZ_ID = RMZ_ID
            inValue.xSort = xSort
            inValue.PodVD = PodVD
            ' Goes through the interface cast so the request-taking Begin above handles the
            ' channel call.
            Return CType(Me,LineWin.CloudRM.ICloudRM).BeginPrintReportsKalkulacija(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the response object unopened. The scalar End overload below unpacks it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrintReportsKalkulacija(ByVal result As System.IAsyncResult) As LineWin.CloudRM.RobnoResponseDS Implements LineWin.CloudRM.ICloudRM.EndPrintReportsKalkulacija
            Return MyBase.Channel.EndPrintReportsKalkulacija(result)
        End Function
        
        ''' <summary>
        ''' The result comes first and the message second here, which is the reverse of the Report_
        ''' End methods in this class. OnEndPrintReportsKalkulacija calls it in this order.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrintReportsKalkulacija(ByVal result As System.IAsyncResult, ByRef sMessage As String) As System.Data.DataSet
            ' This call blocks until the operation completes if it has not already.
            Dim retVal As LineWin.CloudRM.RobnoResponseDS = CType(Me,LineWin.CloudRM.ICloudRM).EndPrintReportsKalkulacija(result)
            ' Like the synchronous wrapper, this reads sMessage and returnDS without checking
            ' retVal for Nothing.
            sMessage = retVal.sMessage
            Return retVal.returnDS
        End Function
        
        ''' <summary>
        ''' inValues comes from PrintReportsKalkulacijaAsync as {FirmaID, RMZ_ID, xSort, PodVD}. For
        ''' example, ("X", 5, "s", 2S) stores 2 as a boxed Short, so index 3 unboxes back to Short 2
        ''' and the request carries PodVD = 2.
        ''' </summary>
        Private Function OnBeginPrintReportsKalkulacija(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim RMZ_ID As Integer = CType(inValues(1),Integer)
            Dim xSort As String = CType(inValues(2),String)
            Dim PodVD As Short = CType(inValues(3),Short)
            Return Me.BeginPrintReportsKalkulacija(FirmaID, RMZ_ID, xSort, PodVD, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the reply as {sMessage, DataSet}. sMessage stays Nothing until
        ''' EndPrintReportsKalkulacija fills it from the response.
        ''' </summary>
        Private Function OnEndPrintReportsKalkulacija(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndPrintReportsKalkulacija(result, sMessage)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PrintReportsKalkulacijaCompleted only when a handler is attached; the
        ''' backing-field check skips building event arguments otherwise.
        ''' </summary>
        Private Sub OnPrintReportsKalkulacijaCompleted(ByVal state As Object)
            If (Not (Me.PrintReportsKalkulacijaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrintReportsKalkulacijaCompleted(Me, New PrintReportsKalkulacijaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state; it forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub PrintReportsKalkulacijaAsync(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal xSort As String, ByVal PodVD As Short)
            Me.PrintReportsKalkulacijaAsync(FirmaID, RMZ_ID, xSort, PodVD, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates and caches the begin, end and completed delegates on first use, then starts the
        ''' call. Nothing is returned here: the DataSet and message come back only through
        ''' PrintReportsKalkulacijaCompleted.
        ''' </summary>
        Public Overloads Sub PrintReportsKalkulacijaAsync(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal xSort As String, ByVal PodVD As Short, ByVal userState As Object)
            If (Me.onBeginPrintReportsKalkulacijaDelegate Is Nothing) Then
                Me.onBeginPrintReportsKalkulacijaDelegate = AddressOf Me.OnBeginPrintReportsKalkulacija
            End If
            If (Me.onEndPrintReportsKalkulacijaDelegate Is Nothing) Then
                Me.onEndPrintReportsKalkulacijaDelegate = AddressOf Me.OnEndPrintReportsKalkulacija
            End If
            If (Me.onPrintReportsKalkulacijaCompletedDelegate Is Nothing) Then
                Me.onPrintReportsKalkulacijaCompletedDelegate = AddressOf Me.OnPrintReportsKalkulacijaCompleted
            End If
            ' The array has four elements in the order OnBeginPrintReportsKalkulacija reads them.
            ' PodVD keeps its Short type when boxed, which the cast at index 3 relies on.
            Me.InvokeAsync(Me.onBeginPrintReportsKalkulacijaDelegate, New Object() {FirmaID, RMZ_ID, xSort, PodVD}, Me.onEndPrintReportsKalkulacijaDelegate, Me.onPrintReportsKalkulacijaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call. sMessage is passed by reference to the channel, so after return it holds
        ''' the message from the service's reply, and the DataSet is returned directly.
        ''' </summary>
        Public Function Report_RadniNalog(ByVal Firma As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByRef sMessage As String, ByVal xSort As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.Report_RadniNalog
            Return MyBase.Channel.Report_RadniNalog(Firma, ZagID, OtacID, sMessage, xSort)
        End Function
        
        ''' <summary>
        ''' sMessage is ByRef only to match the contract signature. In the IAsyncResult pattern the
        ''' Begin call sends it as input, and the reply's message is delivered through
        ''' EndReport_RadniNalog.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_RadniNalog(ByVal Firma As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByRef sMessage As String, ByVal xSort As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginReport_RadniNalog
            Return MyBase.Channel.BeginReport_RadniNalog(Firma, ZagID, OtacID, sMessage, xSort, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginReport_RadniNalog: it writes the reply's message into
        ''' sMessage and returns the DataSet. The parameter order is message first, then result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_RadniNalog(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndReport_RadniNalog
            Return MyBase.Channel.EndReport_RadniNalog(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads {Firma, ZagID, OtacID, sMessage, xSort} in the order Report_RadniNalogAsync packed
        ''' them. sMessage sits at index 3, between the IDs and xSort, so the caller's message value
        ''' is sent to the service as input.
        ''' </summary>
        Private Function OnBeginReport_RadniNalog(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim OtacID As Integer = CType(inValues(2),Integer)
            Dim sMessage As String = CType(inValues(3),String)
            Dim xSort As String = CType(inValues(4),String)
            ' The local sMessage is passed ByRef, but the Begin call does not bring the reply back
            ' through it. The returned message is picked up in OnEndReport_RadniNalog.
            Return Me.BeginReport_RadniNalog(Firma, ZagID, OtacID, sMessage, xSort, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs {sMessage, DataSet} for e.Results. sMessage starts as Nothing and is filled by
        ''' EndReport_RadniNalog.
        ''' </summary>
        Private Function OnEndReport_RadniNalog(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            ' Message before result here, matching the End signature of this operation.
            Dim retVal As System.Data.DataSet = Me.EndReport_RadniNalog(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Turns the generic completion state from InvokeAsync into
        ''' Report_RadniNalogCompletedEventArgs and raises the event. The work is skipped when the
        ''' event's backing field is Nothing.
        ''' </summary>
        Private Sub OnReport_RadniNalogCompleted(ByVal state As Object)
            If (Not (Me.Report_RadniNalogCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_RadniNalogCompleted(Me, New Report_RadniNalogCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state; handlers see Nothing in e.UserState.
        ''' </summary>
        Public Overloads Sub Report_RadniNalogAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal sMessage As String, ByVal xSort As String)
            Me.Report_RadniNalogAsync(Firma, ZagID, OtacID, sMessage, xSort, Nothing)
        End Sub
        
        ''' <summary>
        ''' sMessage is ByVal here because only its input value goes into the argument array; the
        ''' service's message comes back through the completed event. The delegates are created on
        ''' the first call and reused afterwards.
        ''' </summary>
        Public Overloads Sub Report_RadniNalogAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal sMessage As String, ByVal xSort As String, ByVal userState As Object)
            If (Me.onBeginReport_RadniNalogDelegate Is Nothing) Then
                Me.onBeginReport_RadniNalogDelegate = AddressOf Me.OnBeginReport_RadniNalog
            End If
            If (Me.onEndReport_RadniNalogDelegate Is Nothing) Then
                Me.onEndReport_RadniNalogDelegate = AddressOf Me.OnEndReport_RadniNalog
            End If
            If (Me.onReport_RadniNalogCompletedDelegate Is Nothing) Then
                Me.onReport_RadniNalogCompletedDelegate = AddressOf Me.OnReport_RadniNalogCompleted
            End If
            ' Five-element array whose index order must stay aligned with
            ' OnBeginReport_RadniNalog.
            Me.InvokeAsync(Me.onBeginReport_RadniNalogDelegate, New Object() {Firma, ZagID, OtacID, sMessage, xSort}, Me.onEndReport_RadniNalogDelegate, Me.onReport_RadniNalogCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same call shape as Report_RadniNalog: the ByRef sMessage carries the service's message
        ''' back, and the DataSet is the return value.
        ''' </summary>
        Public Function Report_RadniNalog_Zbirno(ByVal Firma As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByRef sMessage As String, ByVal xSort As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.Report_RadniNalog_Zbirno
            Return MyBase.Channel.Report_RadniNalog_Zbirno(Firma, ZagID, OtacID, sMessage, xSort)
        End Function
        
        ''' <summary>
        ''' Starts the call. The reply's message is read through EndReport_RadniNalog_Zbirno, not
        ''' through this ByRef argument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_RadniNalog_Zbirno(ByVal Firma As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByRef sMessage As String, ByVal xSort As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginReport_RadniNalog_Zbirno
            Return MyBase.Channel.BeginReport_RadniNalog_Zbirno(Firma, ZagID, OtacID, sMessage, xSort, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginReport_RadniNalog_Zbirno. Message first, result
        ''' second.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_RadniNalog_Zbirno(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndReport_RadniNalog_Zbirno
            Return MyBase.Channel.EndReport_RadniNalog_Zbirno(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks {Firma, ZagID, OtacID, sMessage, xSort} exactly as Report_RadniNalog_ZbirnoAsync
        ''' packs them.
        ''' </summary>
        Private Function OnBeginReport_RadniNalog_Zbirno(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim OtacID As Integer = CType(inValues(2),Integer)
            Dim sMessage As String = CType(inValues(3),String)
            Dim xSort As String = CType(inValues(4),String)
            Return Me.BeginReport_RadniNalog_Zbirno(Firma, ZagID, OtacID, sMessage, xSort, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns {sMessage, DataSet}, so e.Results holds the message at index 0 and the DataSet
        ''' at index 1.
        ''' </summary>
        Private Function OnEndReport_RadniNalog_Zbirno(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndReport_RadniNalog_Zbirno(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Report_RadniNalog_ZbirnoCompleted with the packed results, or with the error and
        ''' cancel state, only when a handler is attached.
        ''' </summary>
        Private Sub OnReport_RadniNalog_ZbirnoCompleted(ByVal state As Object)
            If (Not (Me.Report_RadniNalog_ZbirnoCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_RadniNalog_ZbirnoCompleted(Me, New Report_RadniNalog_ZbirnoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state; forwards Nothing.
        ''' </summary>
        Public Overloads Sub Report_RadniNalog_ZbirnoAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal sMessage As String, ByVal xSort As String)
            Me.Report_RadniNalog_ZbirnoAsync(Firma, ZagID, OtacID, sMessage, xSort, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on the first call, then hands InvokeAsync the argument array
        ''' and userState.
        ''' </summary>
        Public Overloads Sub Report_RadniNalog_ZbirnoAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal sMessage As String, ByVal xSort As String, ByVal userState As Object)
            If (Me.onBeginReport_RadniNalog_ZbirnoDelegate Is Nothing) Then
                Me.onBeginReport_RadniNalog_ZbirnoDelegate = AddressOf Me.OnBeginReport_RadniNalog_Zbirno
            End If
            If (Me.onEndReport_RadniNalog_ZbirnoDelegate Is Nothing) Then
                Me.onEndReport_RadniNalog_ZbirnoDelegate = AddressOf Me.OnEndReport_RadniNalog_Zbirno
            End If
            If (Me.onReport_RadniNalog_ZbirnoCompletedDelegate Is Nothing) Then
                Me.onReport_RadniNalog_ZbirnoCompletedDelegate = AddressOf Me.OnReport_RadniNalog_ZbirnoCompleted
            End If
            ' Array order matches the indexes OnBeginReport_RadniNalog_Zbirno reads.
            Me.InvokeAsync(Me.onBeginReport_RadniNalog_ZbirnoDelegate, New Object() {Firma, ZagID, OtacID, sMessage, xSort}, Me.onEndReport_RadniNalog_ZbirnoDelegate, Me.onReport_RadniNalog_ZbirnoCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Four-argument form without xSort. The ByRef sMessage returns the service's message along
        ''' with the DataSet.
        ''' </summary>
        Public Function Report_RadniNalog_TrebMaterijala(ByVal Firma As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.Report_RadniNalog_TrebMaterijala
            Return MyBase.Channel.Report_RadniNalog_TrebMaterijala(Firma, ZagID, OtacID, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half of the call. The reply's message comes through
        ''' EndReport_RadniNalog_TrebMaterijala.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_RadniNalog_TrebMaterijala(ByVal Firma As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginReport_RadniNalog_TrebMaterijala
            Return MyBase.Channel.BeginReport_RadniNalog_TrebMaterijala(Firma, ZagID, OtacID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from the matching Begin call; message first, result
        ''' second.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_RadniNalog_TrebMaterijala(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndReport_RadniNalog_TrebMaterijala
            Return MyBase.Channel.EndReport_RadniNalog_TrebMaterijala(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads four values, {Firma, ZagID, OtacID, sMessage}. This operation has no xSort, so its
        ''' array is one element shorter than the one for Report_RadniNalog.
        ''' </summary>
        Private Function OnBeginReport_RadniNalog_TrebMaterijala(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim OtacID As Integer = CType(inValues(2),Integer)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginReport_RadniNalog_TrebMaterijala(Firma, ZagID, OtacID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs {sMessage, DataSet} for e.Results, with sMessage Nothing until the End call fills
        ''' it.
        ''' </summary>
        Private Function OnEndReport_RadniNalog_TrebMaterijala(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndReport_RadniNalog_TrebMaterijala(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises the completed event only when a handler is attached, copying the results, error,
        ''' cancel flag and user state.
        ''' </summary>
        Private Sub OnReport_RadniNalog_TrebMaterijalaCompleted(ByVal state As Object)
            If (Not (Me.Report_RadniNalog_TrebMaterijalaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_RadniNalog_TrebMaterijalaCompleted(Me, New Report_RadniNalog_TrebMaterijalaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Report_RadniNalog_TrebMaterijalaAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal sMessage As String)
            Me.Report_RadniNalog_TrebMaterijalaAsync(Firma, ZagID, OtacID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other Async methods. The argument array at the
        ''' InvokeAsync call must match the indexes OnBeginReport_RadniNalog_TrebMaterijala reads.
        ''' </summary>
        Public Overloads Sub Report_RadniNalog_TrebMaterijalaAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginReport_RadniNalog_TrebMaterijalaDelegate Is Nothing) Then
                Me.onBeginReport_RadniNalog_TrebMaterijalaDelegate = AddressOf Me.OnBeginReport_RadniNalog_TrebMaterijala
            End If
            If (Me.onEndReport_RadniNalog_TrebMaterijalaDelegate Is Nothing) Then
                Me.onEndReport_RadniNalog_TrebMaterijalaDelegate = AddressOf Me.OnEndReport_RadniNalog_TrebMaterijala
            End If
            If (Me.onReport_RadniNalog_TrebMaterijalaCompletedDelegate Is Nothing) Then
                Me.onReport_RadniNalog_TrebMaterijalaCompletedDelegate = AddressOf Me.OnReport_RadniNalog_TrebMaterijalaCompleted
            End If
            Me.InvokeAsync(Me.onBeginReport_RadniNalog_TrebMaterijalaDelegate, New Object() {Firma, ZagID, OtacID, sMessage}, Me.onEndReport_RadniNalog_TrebMaterijalaDelegate, Me.onReport_RadniNalog_TrebMaterijalaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes Sklad1 in the second position, where the other RadniNalog reports take ZagID, and
        ''' sends it to the channel as given.
        ''' </summary>
        Public Function Report_RadniNalog_Jedinicno(ByVal Firma As String, ByVal Sklad1 As Integer, ByVal OtacID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.Report_RadniNalog_Jedinicno
            Return MyBase.Channel.Report_RadniNalog_Jedinicno(Firma, Sklad1, OtacID, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half of the call. The ByRef sMessage is sent only as input; the reply's message is
        ''' returned by EndReport_RadniNalog_Jedinicno.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_RadniNalog_Jedinicno(ByVal Firma As String, ByVal Sklad1 As Integer, ByVal OtacID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginReport_RadniNalog_Jedinicno
            Return MyBase.Channel.BeginReport_RadniNalog_Jedinicno(Firma, Sklad1, OtacID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call started by BeginReport_RadniNalog_Jedinicno. Message first, then
        ''' result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_RadniNalog_Jedinicno(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndReport_RadniNalog_Jedinicno
            Return MyBase.Channel.EndReport_RadniNalog_Jedinicno(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index 1 is Sklad1 here, not ZagID. The Integer cast unboxes what
        ''' Report_RadniNalog_JedinicnoAsync stored there.
        ''' </summary>
        Private Function OnBeginReport_RadniNalog_Jedinicno(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Sklad1 As Integer = CType(inValues(1),Integer)
            Dim OtacID As Integer = CType(inValues(2),Integer)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginReport_RadniNalog_Jedinicno(Firma, Sklad1, OtacID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs {sMessage, DataSet}, which becomes e.Results for
        ''' Report_RadniNalog_JedinicnoCompleted.
        ''' </summary>
        Private Function OnEndReport_RadniNalog_Jedinicno(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndReport_RadniNalog_Jedinicno(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Report_RadniNalog_JedinicnoCompleted only when its backing field shows an
        ''' attached handler.
        ''' </summary>
        Private Sub OnReport_RadniNalog_JedinicnoCompleted(ByVal state As Object)
            If (Not (Me.Report_RadniNalog_JedinicnoCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_RadniNalog_JedinicnoCompleted(Me, New Report_RadniNalog_JedinicnoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state; forwards Nothing.
        ''' </summary>
        Public Overloads Sub Report_RadniNalog_JedinicnoAsync(ByVal Firma As String, ByVal Sklad1 As Integer, ByVal OtacID As Integer, ByVal sMessage As String)
            Me.Report_RadniNalog_JedinicnoAsync(Firma, Sklad1, OtacID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the three delegates on the first call, then starts the call with {Firma, Sklad1,
        ''' OtacID, sMessage}. That order must match the reads in
        ''' OnBeginReport_RadniNalog_Jedinicno.
        ''' </summary>
        Public Overloads Sub Report_RadniNalog_JedinicnoAsync(ByVal Firma As String, ByVal Sklad1 As Integer, ByVal OtacID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginReport_RadniNalog_JedinicnoDelegate Is Nothing) Then
                Me.onBeginReport_RadniNalog_JedinicnoDelegate = AddressOf Me.OnBeginReport_RadniNalog_Jedinicno
            End If
            If (Me.onEndReport_RadniNalog_JedinicnoDelegate Is Nothing) Then
                Me.onEndReport_RadniNalog_JedinicnoDelegate = AddressOf Me.OnEndReport_RadniNalog_Jedinicno
            End If
            If (Me.onReport_RadniNalog_JedinicnoCompletedDelegate Is Nothing) Then
                Me.onReport_RadniNalog_JedinicnoCompletedDelegate = AddressOf Me.OnReport_RadniNalog_JedinicnoCompleted
            End If
            Me.InvokeAsync(Me.onBeginReport_RadniNalog_JedinicnoDelegate, New Object() {Firma, Sklad1, OtacID, sMessage}, Me.onEndReport_RadniNalog_JedinicnoDelegate, Me.onReport_RadniNalog_JedinicnoCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Besides the message, takes only Firma and NozID. The ByRef sMessage returns the
        ''' service's message.
        ''' </summary>
        Public Function Report_Normativ(ByVal Firma As String, ByVal NozID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.Report_Normativ
            Return MyBase.Channel.Report_Normativ(Firma, NozID, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half. The reply's message is obtained from EndReport_Normativ.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_Normativ(ByVal Firma As String, ByVal NozID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginReport_Normativ
            Return MyBase.Channel.BeginReport_Normativ(Firma, NozID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginReport_Normativ; message first, result second.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_Normativ(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndReport_Normativ
            Return MyBase.Channel.EndReport_Normativ(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Three-element array {Firma, NozID, sMessage}. The message sits at index 2 here, one
        ''' position earlier than in the RadniNalog operations.
        ''' </summary>
        Private Function OnBeginReport_Normativ(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim NozID As Integer = CType(inValues(1),Integer)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginReport_Normativ(Firma, NozID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs {sMessage, DataSet} for e.Results.
        ''' </summary>
        Private Function OnEndReport_Normativ(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndReport_Normativ(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Report_NormativCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnReport_NormativCompleted(ByVal state As Object)
            If (Not (Me.Report_NormativCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_NormativCompleted(Me, New Report_NormativCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state; forwards Nothing.
        ''' </summary>
        Public Overloads Sub Report_NormativAsync(ByVal Firma As String, ByVal NozID As Integer, ByVal sMessage As String)
            Me.Report_NormativAsync(Firma, NozID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates and caches the three delegates on first use, then starts the call without
        ''' blocking.
        ''' </summary>
        Public Overloads Sub Report_NormativAsync(ByVal Firma As String, ByVal NozID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginReport_NormativDelegate Is Nothing) Then
                Me.onBeginReport_NormativDelegate = AddressOf Me.OnBeginReport_Normativ
            End If
            If (Me.onEndReport_NormativDelegate Is Nothing) Then
                Me.onEndReport_NormativDelegate = AddressOf Me.OnEndReport_Normativ
            End If
            If (Me.onReport_NormativCompletedDelegate Is Nothing) Then
                Me.onReport_NormativCompletedDelegate = AddressOf Me.OnReport_NormativCompleted
            End If
            ' Array order {Firma, NozID, sMessage} must match the indexes OnBeginReport_Normativ
            ' reads.
            Me.InvokeAsync(Me.onBeginReport_NormativDelegate, New Object() {Firma, NozID, sMessage}, Me.onEndReport_NormativDelegate, Me.onReport_NormativCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call forwarded to the channel. It has the same Firma, ZagID, OtacID and ByRef
        ''' message shape as Report_RadniNalog_TrebMaterijala.
        ''' </summary>
        Public Function Report_Normativ_IzRadnogNaloga(ByVal Firma As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.Report_Normativ_IzRadnogNaloga
            Return MyBase.Channel.Report_Normativ_IzRadnogNaloga(Firma, ZagID, OtacID, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half. sMessage goes out as input only; the reply's message comes from
        ''' EndReport_Normativ_IzRadnogNaloga.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_Normativ_IzRadnogNaloga(ByVal Firma As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginReport_Normativ_IzRadnogNaloga
            Return MyBase.Channel.BeginReport_Normativ_IzRadnogNaloga(Firma, ZagID, OtacID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call started by BeginReport_Normativ_IzRadnogNaloga, filling sMessage and
        ''' returning the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_Normativ_IzRadnogNaloga(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndReport_Normativ_IzRadnogNaloga
            Return MyBase.Channel.EndReport_Normativ_IzRadnogNaloga(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads {Firma, ZagID, OtacID, sMessage} from the Object array, using the same four-slot
        ''' layout as the TrebMaterijala operation.
        ''' </summary>
        Private Function OnBeginReport_Normativ_IzRadnogNaloga(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim OtacID As Integer = CType(inValues(2),Integer)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginReport_Normativ_IzRadnogNaloga(Firma, ZagID, OtacID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs {sMessage, DataSet} in the same order as the other OnEnd delegates, so any
        ''' completed event built from these results finds the message at index 0.
        ''' </summary>
        Private Function OnEndReport_Normativ_IzRadnogNaloga(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndReport_Normativ_IzRadnogNaloga(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
    End Class
    
End Namespace
