' Client-side proxy methods for a WCF service contract, built on ClientBase so that every call
' ends at MyBase.Channel. Operations appear as a synchronous call plus a Begin/End pair. Some take
' a message contract object (ServisiRequestID, RobnoPrintReportsReq) and get flattened overloads
' that fill the request and unpack the reply into a DataTable or DataSet plus a ByRef text
' out-parameter. Most operations also have an event-based XxxAsync path: it packs the arguments
' into an Object array, hands cached OnBegin/OnEnd/OnCompleted delegates to InvokeAsync, and the
' matching Completed event then fires with the results. The array positions written by XxxAsync
' and read by OnBegin must stay in step, as must the order of the array that OnEnd returns.
Option Strict On
Option Explicit On


Namespace CloudRMServisi
    
    Partial Public Class CloudRMServisiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi)
        Implements LineWin.CloudRMServisi.ICloudRMServisi
        
        ''' <summary>
        ''' Finishes an asynchronous PopulateGridRNServisiZag and splits the ServisiResponseDT
        ''' reply: the status text goes to sOdgovor and the table is returned. The result must be
        ''' the IAsyncResult returned by the matching Begin call on this client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridRNServisiZag(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            ' The cast to the contract interface selects the member that takes only the
            ' IAsyncResult and returns the raw response, not this two-argument overload.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndPopulateGridRNServisiZag(result)
            sOdgovor  = retVal.sOdgovor 
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Adapter for InvokeAsync that unpacks, by position, the Object array built by
        ''' PopulateGridRNServisiZagAsync: FirmaID is at 0 and Juzer is at 6. Option Strict On
        ''' forces an explicit CType for every slot, so a value that cannot convert to Short fails
        ''' here with an exception before anything is sent.
        ''' </summary>
        Private Function OnBeginPopulateGridRNServisiZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Godina As Short = CType(inValues(1),Short)
            Dim Konto As String = CType(inValues(2),String)
            Dim Mjesec As Short = CType(inValues(3),Short)
            Dim VD As Short = CType(inValues(4),Short)
            Dim Vrsta As Short = CType(inValues(5),Short)
            Dim Juzer As String = CType(inValues(6),String)
            ' Passes callback and asyncState through unchanged, so InvokeAsync's own completion
            ' handling receives the finished IAsyncResult.
            Return Me.BeginPopulateGridRNServisiZag(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' InvokeAsync runs this adapter once the call completes. It ends the operation and returns
        ''' the outputs as an Object array, which becomes the Results of the completion event args.
        ''' </summary>
        Private Function OnEndPopulateGridRNServisiZag(ByVal result As System.IAsyncResult) As Object()
            ' Starts as the default for String, which is Nothing. It is only a placeholder,
            ' because the ByRef End call below overwrites it.
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndPopulateGridRNServisiZag(result, sOdgovor)
            ' Order is significant: the message is at index 0 and the table at index 1, exactly as
            ' PopulateGridRNServisiZagCompletedEventArgs receives them in e.Results.
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback passed to InvokeAsync. ClientBase posts it to the synchronization
        ''' context captured when the Async method was called, and state holds the base
        ''' InvokeAsyncCompletedEventArgs.
        ''' </summary>
        Private Sub OnPopulateGridRNServisiZagCompleted(ByVal state As Object)
            ' PopulateGridRNServisiZagCompletedEvent is the backing field Visual Basic creates for
            ' the event. It is Nothing while no handler is attached, and in that case no event is
            ' raised.
            If (Not (Me.PopulateGridRNServisiZagCompletedEvent) Is Nothing) Then
                ' Rewraps the base-class args in the operation-specific args type, carrying over
                ' Results, Error, Cancelled and UserState so handlers can see whether the call
                ' failed before reading results.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridRNServisiZagCompleted(Me, New PopulateGridRNServisiZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state; it forwards Nothing as userState, so calls started this way
        ''' all report Nothing as e.UserState in the Completed handler.
        ''' </summary>
        Public Overloads Sub PopulateGridRNServisiZagAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String)
            Me.PopulateGridRNServisiZagAsync(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the event-based call. The seven arguments are boxed into an array in the exact
        ''' order that OnBeginPopulateGridRNServisiZag reads them, and the result arrives later
        ''' through PopulateGridRNServisiZagCompleted instead of as a return value.
        ''' </summary>
        Public Overloads Sub PopulateGridRNServisiZagAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal userState As Object)
            ' The three adapter delegates are created on first use and kept in fields of this
            ' client, so later calls reuse the same delegate instances.
            If (Me.onBeginPopulateGridRNServisiZagDelegate Is Nothing) Then
                Me.onBeginPopulateGridRNServisiZagDelegate = AddressOf Me.OnBeginPopulateGridRNServisiZag
            End If
            If (Me.onEndPopulateGridRNServisiZagDelegate Is Nothing) Then
                Me.onEndPopulateGridRNServisiZagDelegate = AddressOf Me.OnEndPopulateGridRNServisiZag
            End If
            If (Me.onPopulateGridRNServisiZagCompletedDelegate Is Nothing) Then
                Me.onPopulateGridRNServisiZagCompletedDelegate = AddressOf Me.OnPopulateGridRNServisiZagCompleted
            End If
            ' Godina, Mjesec, VD and Vrsta are Short values boxed here, and OnBegin converts them
            ' back with CType, so their positions (1, 3, 4, 5) must not shift.
            Me.InvokeAsync(Me.onBeginPopulateGridRNServisiZagDelegate, New Object() {FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer}, Me.onEndPopulateGridRNServisiZagDelegate, Me.onPopulateGridRNServisiZagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous call with the full message contract. It sends the ServisiRequestID as given
        ''' and returns the raw ServisiResponseDT, leaving the caller to read sOdgovor and XDT.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridRNServisiSta(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.PopulateGridRNServisiSta
            
            Return MyBase.Channel.PopulateGridRNServisiSta(request)
            
        End Function
        
        ''' <summary>
        ''' Flattened overload that builds a ServisiRequestID from FirmaID and ID, makes the
        ''' blocking call, returns the XDT table and puts the reply text in sOdgovor. For example,
        ''' passing ID 5 sends a request whose ID field is 5.
        ''' </summary>
        Public Function PopulateGridRNServisiSta(ByVal FirmaID As String, ByVal ID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue as LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            ' Calling through the interface sends the request along the same path used by direct
            ' callers of the contract, which is the request-object overload above.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).PopulateGridRNServisiSta(inValue)
            sOdgovor  = retVal.sOdgovor 
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Begins the call with a prepared request. The IAsyncResult it returns must later be
        ''' passed to EndPopulateGridRNServisiSta, and callback runs when the channel completes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridRNServisiSta(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPopulateGridRNServisiSta
            Return MyBase.Channel.BeginPopulateGridRNServisiSta(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the ServisiRequestID itself and then starts the call.
        ''' OnBeginPopulateGridRNServisiSta uses this overload, so the event-based path and direct
        ''' Begin callers share one request-building step.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridRNServisiSta(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue as LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPopulateGridRNServisiSta(inValue,callback,asyncState)
        End Function
        
        ''' <summary>
        ''' Has no access modifier, which makes it Public in a class. It returns the whole
        ''' ServisiResponseDT, while the overload below unpacks it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndPopulateGridRNServisiSta(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPopulateGridRNServisiSta
            Return MyBase.Channel.EndPopulateGridRNServisiSta(result)
        End Function
        
        ''' <summary>
        ''' Ends the call and splits the response into sOdgovor and the XDT return value. A fault
        ''' from the service surfaces here as an exception from the channel's End call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridRNServisiSta(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndPopulateGridRNServisiSta(result)
            sOdgovor  = retVal.sOdgovor 
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Reads FirmaID from index 0 and ID from index 1 of the array built in
        ''' PopulateGridRNServisiStaAsync, and CType unboxes the Integer.
        ''' </summary>
        Private Function OnBeginPopulateGridRNServisiSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginPopulateGridRNServisiSta(FirmaID, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns {sOdgovor, table}. The text must stay at index 0 and the DataTable at index 1,
        ''' because this array is passed on as Results to the completion args.
        ''' </summary>
        Private Function OnEndPopulateGridRNServisiSta(ByVal result As System.IAsyncResult) As Object()
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndPopulateGridRNServisiSta(result, sOdgovor)
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PopulateGridRNServisiStaCompleted only when a handler is attached, after
        ''' rewrapping the generic completion args.
        ''' </summary>
        Private Sub OnPopulateGridRNServisiStaCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridRNServisiStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridRNServisiStaCompleted(Me, New PopulateGridRNServisiStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with Nothing as userState.
        ''' </summary>
        Public Overloads Sub PopulateGridRNServisiStaAsync(ByVal FirmaID As String, ByVal ID As Integer)
            Me.PopulateGridRNServisiStaAsync(FirmaID, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point that caches the three adapters on first use, then queues the
        ''' call with FirmaID at index 0 and ID at index 1.
        ''' </summary>
        Public Overloads Sub PopulateGridRNServisiStaAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginPopulateGridRNServisiStaDelegate Is Nothing) Then
                Me.onBeginPopulateGridRNServisiStaDelegate = AddressOf Me.OnBeginPopulateGridRNServisiSta
            End If
            If (Me.onEndPopulateGridRNServisiStaDelegate Is Nothing) Then
                Me.onEndPopulateGridRNServisiStaDelegate = AddressOf Me.OnEndPopulateGridRNServisiSta
            End If
            If (Me.onPopulateGridRNServisiStaCompletedDelegate Is Nothing) Then
                Me.onPopulateGridRNServisiStaCompletedDelegate = AddressOf Me.OnPopulateGridRNServisiStaCompleted
            End If
            Me.InvokeAsync(Me.onBeginPopulateGridRNServisiStaDelegate, New Object() {FirmaID, ID}, Me.onEndPopulateGridRNServisiStaDelegate, Me.onPopulateGridRNServisiStaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous call that takes the full RobnoPrintReportsReq and returns RobnoResponseDS.
        ''' Unlike the ServisiResponseDT operations, this reply carries a DataSet in returnDS and
        ''' its text in sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PrintLabele(ByVal request As LineWin.CloudRMServisi.RobnoPrintReportsReq) As LineWin.CloudRMServisi.RobnoResponseDS Implements LineWin.CloudRMServisi.ICloudRMServisi.PrintLabele
            
            Return MyBase.Channel.PrintLabele(request)
            
        End Function
        
        ''' <summary>
        ''' Flattened overload that fills FirmaID, RMZ_ID and xSort into a new request, blocks for
        ''' the reply, and returns the DataSet with the reply text in sMessage.
        ''' </summary>
        Public Function PrintLabele(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal xSort As String, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataSet
            Dim inValue as LineWin.CloudRMServisi.RobnoPrintReportsReq = New LineWin.CloudRMServisi.RobnoPrintReportsReq()
            inValue.FirmaID = FirmaID
            inValue.RMZ_ID = RMZ_ID
            inValue.xSort = xSort
            Dim retVal As LineWin.CloudRMServisi.RobnoResponseDS = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).PrintLabele(inValue)
            ' The text field here is sMessage rather than sOdgovor, because the response type is
            ' RobnoResponseDS and not ServisiResponseDT.
            sMessage  = retVal.sMessage 
            Return retVal.returnDS
        End Function
        
        ''' <summary>
        ''' Starts the call with a prepared request and returns the IAsyncResult to hand to
        ''' EndPrintLabele.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrintLabele(ByVal request As LineWin.CloudRMServisi.RobnoPrintReportsReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPrintLabele
            Return MyBase.Channel.BeginPrintLabele(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the request from the three values and starts the call through the interface, so
        ''' OnBeginPrintLabele only has to deal with plain values.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrintLabele(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal xSort As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue as LineWin.CloudRMServisi.RobnoPrintReportsReq = New LineWin.CloudRMServisi.RobnoPrintReportsReq()
            inValue.FirmaID = FirmaID
            inValue.RMZ_ID = RMZ_ID
            inValue.xSort = xSort
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPrintLabele(inValue,callback,asyncState)
        End Function
        
        ''' <summary>
        ''' Implicitly Public. It returns the raw RobnoResponseDS for callers that want both fields
        ''' together.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndPrintLabele(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.RobnoResponseDS Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPrintLabele
            Return MyBase.Channel.EndPrintLabele(result)
        End Function
        
        ''' <summary>
        ''' Finishes the call and unpacks returnDS and sMessage, reversing the packing done by the
        ''' flattened Begin overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrintLabele(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataSet
            Dim retVal As LineWin.CloudRMServisi.RobnoResponseDS = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndPrintLabele(result)
            sMessage  = retVal.sMessage 
            Return retVal.returnDS
        End Function
        
        ''' <summary>
        ''' Indexes 0, 1 and 2 hold FirmaID, RMZ_ID and xSort, in the order PrintLabeleAsync puts
        ''' them.
        ''' </summary>
        Private Function OnBeginPrintLabele(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim RMZ_ID As Integer = CType(inValues(1),Integer)
            Dim xSort As String = CType(inValues(2),String)
            Return Me.BeginPrintLabele(FirmaID, RMZ_ID, xSort, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the outputs as {sMessage, DataSet}, the order PrintLabeleCompletedEventArgs
        ''' receives as Results.
        ''' </summary>
        Private Function OnEndPrintLabele(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndPrintLabele(result, sMessage)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Sends completion to PrintLabeleCompleted handlers, if any are attached, with the error
        ''' and cancel state carried over.
        ''' </summary>
        Private Sub OnPrintLabeleCompleted(ByVal state As Object)
            If (Not (Me.PrintLabeleCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrintLabeleCompleted(Me, New PrintLabeleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards the call with Nothing as userState.
        ''' </summary>
        Public Overloads Sub PrintLabeleAsync(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal xSort As String)
            Me.PrintLabeleAsync(FirmaID, RMZ_ID, xSort, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the adapters on first use, then hands InvokeAsync the packed arguments. The
        ''' DataSet arrives later through PrintLabeleCompleted.
        ''' </summary>
        Public Overloads Sub PrintLabeleAsync(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal xSort As String, ByVal userState As Object)
            If (Me.onBeginPrintLabeleDelegate Is Nothing) Then
                Me.onBeginPrintLabeleDelegate = AddressOf Me.OnBeginPrintLabele
            End If
            If (Me.onEndPrintLabeleDelegate Is Nothing) Then
                Me.onEndPrintLabeleDelegate = AddressOf Me.OnEndPrintLabele
            End If
            If (Me.onPrintLabeleCompletedDelegate Is Nothing) Then
                Me.onPrintLabeleCompletedDelegate = AddressOf Me.OnPrintLabeleCompleted
            End If
            Me.InvokeAsync(Me.onBeginPrintLabeleDelegate, New Object() {FirmaID, RMZ_ID, xSort}, Me.onEndPrintLabeleDelegate, Me.onPrintLabeleCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' This operation has no request wrapper: the parameters go straight to the channel.
        ''' sMessage is ByRef, so the channel writes the service's message back into the caller's
        ''' variable while the DataSet is returned.
        ''' </summary>
        Public Function UprosjecenjeNC_PopulateNalozi(ByVal FirmaID As String, ByVal SviNalozi As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.UprosjecenjeNC_PopulateNalozi
            Return MyBase.Channel.UprosjecenjeNC_PopulateNalozi(FirmaID, SviNalozi, sMessage)
        End Function
        
        ''' <summary>
        ''' sMessage is ByRef in this signature as well, but the service's message is read in
        ''' EndUprosjecenjeNC_PopulateNalozi, whose first parameter is ByRef sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUprosjecenjeNC_PopulateNalozi(ByVal FirmaID As String, ByVal SviNalozi As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginUprosjecenjeNC_PopulateNalozi
            Return MyBase.Channel.BeginUprosjecenjeNC_PopulateNalozi(FirmaID, SviNalozi, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage comes before the IAsyncResult here, the reverse of the parameter order in the
        ''' ServisiResponseDT and RobnoResponseDS End overloads. The channel fills sMessage and
        ''' returns the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUprosjecenjeNC_PopulateNalozi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.EndUprosjecenjeNC_PopulateNalozi
            Return MyBase.Channel.EndUprosjecenjeNC_PopulateNalozi(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Indexes 0 to 2 hold FirmaID, SviNalozi and sMessage, as packed by
        ''' UprosjecenjeNC_PopulateNaloziAsync.
        ''' </summary>
        Private Function OnBeginUprosjecenjeNC_PopulateNalozi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim SviNalozi As Boolean = CType(inValues(1),Boolean)
            ' This local copy is the one passed ByRef to Begin. Anything written to it is not
            ' copied back into inValues, so the results come only from OnEnd.
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginUprosjecenjeNC_PopulateNalozi(FirmaID, SviNalozi, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message through End's ByRef parameter and returns {sMessage, DataSet}, the
        ''' order the completion args receive.
        ''' </summary>
        Private Function OnEndUprosjecenjeNC_PopulateNalozi(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndUprosjecenjeNC_PopulateNalozi(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises UprosjecenjeNC_PopulateNaloziCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnUprosjecenjeNC_PopulateNaloziCompleted(ByVal state As Object)
            If (Not (Me.UprosjecenjeNC_PopulateNaloziCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent UprosjecenjeNC_PopulateNaloziCompleted(Me, New UprosjecenjeNC_PopulateNaloziCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' In the event-based path sMessage is ByVal, so the caller's variable is never updated.
        ''' The service's message can be read only from the Completed event args.
        ''' </summary>
        Public Overloads Sub UprosjecenjeNC_PopulateNaloziAsync(ByVal FirmaID As String, ByVal SviNalozi As Boolean, ByVal sMessage As String)
            Me.UprosjecenjeNC_PopulateNaloziAsync(FirmaID, SviNalozi, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Packs FirmaID, SviNalozi and sMessage at indexes 0 to 2, then queues the call using
        ''' adapters that are created once and then reused.
        ''' </summary>
        Public Overloads Sub UprosjecenjeNC_PopulateNaloziAsync(ByVal FirmaID As String, ByVal SviNalozi As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginUprosjecenjeNC_PopulateNaloziDelegate Is Nothing) Then
                Me.onBeginUprosjecenjeNC_PopulateNaloziDelegate = AddressOf Me.OnBeginUprosjecenjeNC_PopulateNalozi
            End If
            If (Me.onEndUprosjecenjeNC_PopulateNaloziDelegate Is Nothing) Then
                Me.onEndUprosjecenjeNC_PopulateNaloziDelegate = AddressOf Me.OnEndUprosjecenjeNC_PopulateNalozi
            End If
            If (Me.onUprosjecenjeNC_PopulateNaloziCompletedDelegate Is Nothing) Then
                Me.onUprosjecenjeNC_PopulateNaloziCompletedDelegate = AddressOf Me.OnUprosjecenjeNC_PopulateNaloziCompleted
            End If
            Me.InvokeAsync(Me.onBeginUprosjecenjeNC_PopulateNaloziDelegate, New Object() {FirmaID, SviNalozi, sMessage}, Me.onEndUprosjecenjeNC_PopulateNaloziDelegate, Me.onUprosjecenjeNC_PopulateNaloziCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' A separate contract operation with the same parameters and ByRef message handling as
        ''' UprosjecenjeNC_PopulateNalozi; the channel fills sMessage and returns the DataSet.
        ''' </summary>
        Public Function UprosjecenjeNC_PopulateNalozi_Top(ByVal FirmaID As String, ByVal SviNalozi As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.UprosjecenjeNC_PopulateNalozi_Top
            Return MyBase.Channel.UprosjecenjeNC_PopulateNalozi_Top(FirmaID, SviNalozi, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the _Top operation. The service's message is collected later in the matching End
        ''' call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUprosjecenjeNC_PopulateNalozi_Top(ByVal FirmaID As String, ByVal SviNalozi As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginUprosjecenjeNC_PopulateNalozi_Top
            Return MyBase.Channel.BeginUprosjecenjeNC_PopulateNalozi_Top(FirmaID, SviNalozi, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' As in the other UprosjecenjeNC End methods, the ByRef message comes first and the
        ''' IAsyncResult second.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUprosjecenjeNC_PopulateNalozi_Top(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.EndUprosjecenjeNC_PopulateNalozi_Top
            Return MyBase.Channel.EndUprosjecenjeNC_PopulateNalozi_Top(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks FirmaID (0), SviNalozi (1) and sMessage (2), in the order set by
        ''' UprosjecenjeNC_PopulateNalozi_TopAsync.
        ''' </summary>
        Private Function OnBeginUprosjecenjeNC_PopulateNalozi_Top(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim SviNalozi As Boolean = CType(inValues(1),Boolean)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginUprosjecenjeNC_PopulateNalozi_Top(FirmaID, SviNalozi, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds {sMessage, DataSet}, where the message is first filled in by End through its
        ''' ByRef parameter.
        ''' </summary>
        Private Function OnEndUprosjecenjeNC_PopulateNalozi_Top(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndUprosjecenjeNC_PopulateNalozi_Top(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Passes completion to UprosjecenjeNC_PopulateNalozi_TopCompleted handlers only if any are
        ''' attached.
        ''' </summary>
        Private Sub OnUprosjecenjeNC_PopulateNalozi_TopCompleted(ByVal state As Object)
            If (Not (Me.UprosjecenjeNC_PopulateNalozi_TopCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent UprosjecenjeNC_PopulateNalozi_TopCompleted(Me, New UprosjecenjeNC_PopulateNalozi_TopCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the _Top call with no user state.
        ''' </summary>
        Public Overloads Sub UprosjecenjeNC_PopulateNalozi_TopAsync(ByVal FirmaID As String, ByVal SviNalozi As Boolean, ByVal sMessage As String)
            Me.UprosjecenjeNC_PopulateNalozi_TopAsync(FirmaID, SviNalozi, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Mirrors UprosjecenjeNC_PopulateNaloziAsync but uses its own three cached delegates, so
        ''' the two operations never share adapters.
        ''' </summary>
        Public Overloads Sub UprosjecenjeNC_PopulateNalozi_TopAsync(ByVal FirmaID As String, ByVal SviNalozi As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginUprosjecenjeNC_PopulateNalozi_TopDelegate Is Nothing) Then
                Me.onBeginUprosjecenjeNC_PopulateNalozi_TopDelegate = AddressOf Me.OnBeginUprosjecenjeNC_PopulateNalozi_Top
            End If
            If (Me.onEndUprosjecenjeNC_PopulateNalozi_TopDelegate Is Nothing) Then
                Me.onEndUprosjecenjeNC_PopulateNalozi_TopDelegate = AddressOf Me.OnEndUprosjecenjeNC_PopulateNalozi_Top
            End If
            If (Me.onUprosjecenjeNC_PopulateNalozi_TopCompletedDelegate Is Nothing) Then
                Me.onUprosjecenjeNC_PopulateNalozi_TopCompletedDelegate = AddressOf Me.OnUprosjecenjeNC_PopulateNalozi_TopCompleted
            End If
            Me.InvokeAsync(Me.onBeginUprosjecenjeNC_PopulateNalozi_TopDelegate, New Object() {FirmaID, SviNalozi, sMessage}, Me.onEndUprosjecenjeNC_PopulateNalozi_TopDelegate, Me.onUprosjecenjeNC_PopulateNalozi_TopCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends seven values straight to the channel, including DatNalog as a Date. sMessage is
        ''' ByRef, so the service's message lands back in the caller's variable alongside the
        ''' returned DataSet.
        ''' </summary>
        Public Function UprosjecenjeNC_PopulateGrid(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Jezik As String, ByVal SviNalozi As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.UprosjecenjeNC_PopulateGrid
            Return MyBase.Channel.UprosjecenjeNC_PopulateGrid(FirmaID, VN, Nalog, DatNalog, Jezik, SviNalozi, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin form with the same seven values. The message text is collected later by
        ''' EndUprosjecenjeNC_PopulateGrid.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUprosjecenjeNC_PopulateGrid(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Jezik As String, ByVal SviNalozi As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginUprosjecenjeNC_PopulateGrid
            Return MyBase.Channel.BeginUprosjecenjeNC_PopulateGrid(FirmaID, VN, Nalog, DatNalog, Jezik, SviNalozi, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Message first and IAsyncResult second, like the other UprosjecenjeNC End methods.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUprosjecenjeNC_PopulateGrid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.EndUprosjecenjeNC_PopulateGrid
            Return MyBase.Channel.EndUprosjecenjeNC_PopulateGrid(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Maps the array slots to parameters: 0 FirmaID, 1 VN, 2 Nalog, 3 DatNalog, 4 Jezik, 5
        ''' SviNalozi, 6 sMessage. For example, if the Async method put Jezik before DatNalog, the
        ''' CType at slot 3 would try to turn a String into a Date and would either throw or parse
        ''' the wrong value.
        ''' </summary>
        Private Function OnBeginUprosjecenjeNC_PopulateGrid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim Nalog As String = CType(inValues(2),String)
            Dim DatNalog As Date = CType(inValues(3),Date)
            Dim Jezik As String = CType(inValues(4),String)
            Dim SviNalozi As Boolean = CType(inValues(5),Boolean)
            Dim sMessage As String = CType(inValues(6),String)
            Return Me.BeginUprosjecenjeNC_PopulateGrid(FirmaID, VN, Nalog, DatNalog, Jezik, SviNalozi, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the call and returns {sMessage, DataSet} for
        ''' UprosjecenjeNC_PopulateGridCompletedEventArgs.
        ''' </summary>
        Private Function OnEndUprosjecenjeNC_PopulateGrid(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndUprosjecenjeNC_PopulateGrid(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises UprosjecenjeNC_PopulateGridCompleted when a handler is attached, passing Error
        ''' and Cancelled through so handlers can check them before using Results.
        ''' </summary>
        Private Sub OnUprosjecenjeNC_PopulateGridCompleted(ByVal state As Object)
            If (Not (Me.UprosjecenjeNC_PopulateGridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent UprosjecenjeNC_PopulateGridCompleted(Me, New UprosjecenjeNC_PopulateGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the grid load with no user state.
        ''' </summary>
        Public Overloads Sub UprosjecenjeNC_PopulateGridAsync(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Jezik As String, ByVal SviNalozi As Boolean, ByVal sMessage As String)
            Me.UprosjecenjeNC_PopulateGridAsync(FirmaID, VN, Nalog, DatNalog, Jezik, SviNalozi, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the adapters on first use and queues the call. The seven values go into the array
        ''' in the order OnBeginUprosjecenjeNC_PopulateGrid expects.
        ''' </summary>
        Public Overloads Sub UprosjecenjeNC_PopulateGridAsync(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Jezik As String, ByVal SviNalozi As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginUprosjecenjeNC_PopulateGridDelegate Is Nothing) Then
                Me.onBeginUprosjecenjeNC_PopulateGridDelegate = AddressOf Me.OnBeginUprosjecenjeNC_PopulateGrid
            End If
            If (Me.onEndUprosjecenjeNC_PopulateGridDelegate Is Nothing) Then
                Me.onEndUprosjecenjeNC_PopulateGridDelegate = AddressOf Me.OnEndUprosjecenjeNC_PopulateGrid
            End If
            If (Me.onUprosjecenjeNC_PopulateGridCompletedDelegate Is Nothing) Then
                Me.onUprosjecenjeNC_PopulateGridCompletedDelegate = AddressOf Me.OnUprosjecenjeNC_PopulateGridCompleted
            End If
            Me.InvokeAsync(Me.onBeginUprosjecenjeNC_PopulateGridDelegate, New Object() {FirmaID, VN, Nalog, DatNalog, Jezik, SviNalozi, sMessage}, Me.onEndUprosjecenjeNC_PopulateGridDelegate, Me.onUprosjecenjeNC_PopulateGridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns a String rather than a table, and the channel also writes back the separate
        ''' ByRef sMessage. DS is passed to the channel and serialized with the other parameters.
        ''' AzurirajVPC and AzururajNC are independent flags and are sent as given.
        ''' </summary>
        Public Function UprosjecenjeNC_Uprosjeci(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Jezik As String, ByVal AzurirajVPC As Boolean, ByVal AzururajNC As Boolean, ByRef sMessage As String) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.UprosjecenjeNC_Uprosjeci
            Return MyBase.Channel.UprosjecenjeNC_Uprosjeci(FirmaID, DS, VN, Nalog, DatNalog, Jezik, AzurirajVPC, AzururajNC, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin form with the same nine values plus callback and state. The String result and the
        ''' message are both obtained from EndUprosjecenjeNC_Uprosjeci.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUprosjecenjeNC_Uprosjeci(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Jezik As String, ByVal AzurirajVPC As Boolean, ByVal AzururajNC As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginUprosjecenjeNC_Uprosjeci
            Return MyBase.Channel.BeginUprosjecenjeNC_Uprosjeci(FirmaID, DS, VN, Nalog, DatNalog, Jezik, AzurirajVPC, AzururajNC, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' ByRef sMessage comes first, then the IAsyncResult, and the return value is the
        ''' operation's String result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUprosjecenjeNC_Uprosjeci(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.EndUprosjecenjeNC_Uprosjeci
            Return MyBase.Channel.EndUprosjecenjeNC_Uprosjeci(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks nine slots, from 0 FirmaID through 8 sMessage, and starts the call.
        ''' </summary>
        Private Function OnBeginUprosjecenjeNC_Uprosjeci(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' Slot 1 holds the DataSet. CType on a reference type returns the same instance, so
            ' the object that was packed into the array is the one handed to Begin.
            Dim DS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Dim VN As String = CType(inValues(2),String)
            Dim Nalog As String = CType(inValues(3),String)
            Dim DatNalog As Date = CType(inValues(4),Date)
            Dim Jezik As String = CType(inValues(5),String)
            Dim AzurirajVPC As Boolean = CType(inValues(6),Boolean)
            ' Slots 6 and 7 both hold Booleans. If the packing order swapped AzurirajVPC and
            ' AzururajNC, the conversion would still succeed and each flag would go to the other
            ' parameter.
            Dim AzururajNC As Boolean = CType(inValues(7),Boolean)
            Dim sMessage As String = CType(inValues(8),String)
            Return Me.BeginUprosjecenjeNC_Uprosjeci(FirmaID, DS, VN, Nalog, DatNalog, Jezik, AzurirajVPC, AzururajNC, sMessage, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
