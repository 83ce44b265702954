' Client-side calls for six service operations that fetch grid or lookup data, offered in
' synchronous, Begin/End and event-based Async forms. The flattened overloads copy loose arguments
' into a request object, send it through the ICloudRM implementation, and split the response into
' an sMessage ByRef argument plus a DataTable, or a DataSet for PopulateGridRNSta. The Async path
' runs through ClientBase.InvokeAsync: arguments are boxed into an Object array in a fixed order,
' OnBegin* unboxes them by position, OnEnd* returns {sMessage, result}, and On*Completed wraps
' that array in operation-specific event args. A Begin call must be finished by the matching End
' on the same client with the same IAsyncResult. The lazily created delegate fields are cached on
' the instance and reused by later Async calls.
Option Strict On
Option Explicit On


Namespace CloudRM
    
    Partial Public Class CloudRMClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM)
        Implements LineWin.CloudRM.ICloudRM
        
        ''' <summary>
        ''' Blocks until the service replies. sMessage is assigned from the response before the
        ''' table is returned, so the caller gets the message even when retDS is Nothing; if the
        ''' call throws, sMessage keeps whatever value the caller passed in.
        ''' </summary>
        Public Function PopulateGridNarKupacaSta(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRM.RobnoStavkeRequest = New LineWin.CloudRM.RobnoStavkeRequest()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            ' The cast to ICloudRM dispatches to whichever member implements
            ' ICloudRM.PopulateGridNarKupacaSta, which takes the whole request object rather than
            ' the loose arguments.
            Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).PopulateGridNarKupacaSta(inValue)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Starts the call on the channel and returns at once. The IAsyncResult must later go to
        ''' EndPopulateGridNarKupacaSta on this same client. The Advanced attribute only hides the
        ''' member from default IntelliSense listings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridNarKupacaSta(ByVal request As LineWin.CloudRM.RobnoStavkeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPopulateGridNarKupacaSta
            Return MyBase.Channel.BeginPopulateGridNarKupacaSta(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same request as the synchronous overload. The callback runs when the reply
        ''' arrives, and asyncState comes back as the IAsyncResult's AsyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridNarKupacaSta(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM.RobnoStavkeRequest = New LineWin.CloudRM.RobnoStavkeRequest()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            Return CType(Me,LineWin.CloudRM.ICloudRM).BeginPopulateGridNarKupacaSta(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks if the call has not finished yet. A fault from the service is thrown here, not
        ''' from Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridNarKupacaSta(ByVal result As System.IAsyncResult) As LineWin.CloudRM.RobnoResponse Implements LineWin.CloudRM.ICloudRM.EndPopulateGridNarKupacaSta
            Return MyBase.Channel.EndPopulateGridNarKupacaSta(result)
        End Function
        
        ''' <summary>
        ''' Finishes the call and splits the RobnoResponse the same way as the synchronous overload,
        ''' so both paths give the caller the same shape of result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridNarKupacaSta(ByVal result As System.IAsyncResult, ByRef sMessage As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRM.RobnoResponse =  CType(Me,LineWin.CloudRM.ICloudRM).EndPopulateGridNarKupacaSta(result)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Index order must match the array built in PopulateGridNarKupacaStaAsync: 0 is FirmaID, 1
        ''' is ZagID. CType on an Object converts at run time, so a reordered array could produce
        ''' wrong values or an InvalidCastException rather than a compile error.
        ''' </summary>
        Private Function OnBeginPopulateGridNarKupacaSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginPopulateGridNarKupacaSta(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage starts as the default for String, which is Nothing, so it holds a defined value
        ''' before the ByRef call. The returned array fixes the layout of e.Results: index 0 is the
        ''' message and index 1 is the table. InvokeAsync catches an exception thrown here and
        ''' passes it to the completion callback as Error.
        ''' </summary>
        Private Function OnEndPopulateGridNarKupacaSta(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndPopulateGridNarKupacaSta(result, sMessage)
            Return CType(New Object() {sMessage, retVal},Object())
        End Function
        
        ''' <summary>
        ''' InvokeAsync posts this callback through the AsyncOperation it created, so a caller on a
        ''' UI thread sees the event on that thread. The check on the event's backing field drops
        ''' the result without notice when no handler is attached.
        ''' </summary>
        Private Sub OnPopulateGridNarKupacaStaCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridNarKupacaStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                ' Copies the raw Results array, Error, Cancelled and UserState into the
                ' operation's own event args. A handler should check Error before reading results,
                ' because Results may not be filled after a failure.
                RaiseEvent PopulateGridNarKupacaStaCompleted(Me, New LineWin.CloudRM.PopulateGridNarKupacaStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passing Nothing as userState means handlers cannot tell overlapping calls apart by
        ''' UserState.
        ''' </summary>
        Public Overloads Sub PopulateGridNarKupacaStaAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            Me.PopulateGridNarKupacaStaAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each delegate is created only the first time and then kept in its field, so repeated
        ''' calls reuse the same three delegates instead of allocating new ones.
        ''' </summary>
        Public Overloads Sub PopulateGridNarKupacaStaAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            If (Me.onBeginPopulateGridNarKupacaStaDelegate Is Nothing) Then
                Me.onBeginPopulateGridNarKupacaStaDelegate = AddressOf Me.OnBeginPopulateGridNarKupacaSta
            End If
            If (Me.onEndPopulateGridNarKupacaStaDelegate Is Nothing) Then
                Me.onEndPopulateGridNarKupacaStaDelegate = AddressOf Me.OnEndPopulateGridNarKupacaSta
            End If
            If (Me.onPopulateGridNarKupacaStaCompletedDelegate Is Nothing) Then
                Me.onPopulateGridNarKupacaStaCompletedDelegate = AddressOf Me.OnPopulateGridNarKupacaStaCompleted
            End If
            ' FirmaID and ZagID are boxed in the order OnBeginPopulateGridNarKupacaSta reads them.
            ' The method returns before the service replies, and the result arrives only through
            ' PopulateGridNarKupacaStaCompleted.
            MyBase.InvokeAsync(Me.onBeginPopulateGridNarKupacaStaDelegate, New Object() {FirmaID, ZagID}, Me.onEndPopulateGridNarKupacaStaDelegate, Me.onPopulateGridNarKupacaStaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends the request object straight to the channel. The flattened overload below reaches
        ''' this member through the ICloudRM cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridNarDobavSta(ByVal request As LineWin.CloudRM.RobnoStavkeRequest) As LineWin.CloudRM.RobnoResponse Implements LineWin.CloudRM.ICloudRM.PopulateGridNarDobavSta
            Return MyBase.Channel.PopulateGridNarDobavSta(request)
        End Function
        
        ''' <summary>
        ''' Same request shape as the NarKupacaSta call, a FirmaID and a ZagID, but a different
        ''' service operation. sMessage is overwritten from the response on success.
        ''' </summary>
        Public Function PopulateGridNarDobavSta(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRM.RobnoStavkeRequest = New LineWin.CloudRM.RobnoStavkeRequest()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            ' Goes through the interface so that the request-based member above does the channel
            ' call.
            Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).PopulateGridNarDobavSta(inValue)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Pairs with EndPopulateGridNarDobavSta; passing this IAsyncResult to a different End
        ''' method is not supported by the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridNarDobavSta(ByVal request As LineWin.CloudRM.RobnoStavkeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPopulateGridNarDobavSta
            Return MyBase.Channel.BeginPopulateGridNarDobavSta(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the two arguments in a new RobnoStavkeRequest and then goes through the interface
        ''' Begin member, so only one place touches the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridNarDobavSta(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM.RobnoStavkeRequest = New LineWin.CloudRM.RobnoStavkeRequest()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            Return CType(Me,LineWin.CloudRM.ICloudRM).BeginPopulateGridNarDobavSta(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for and returns the whole RobnoResponse, with sMessage and retDS still together.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridNarDobavSta(ByVal result As System.IAsyncResult) As LineWin.CloudRM.RobnoResponse Implements LineWin.CloudRM.ICloudRM.EndPopulateGridNarDobavSta
            Return MyBase.Channel.EndPopulateGridNarDobavSta(result)
        End Function
        
        ''' <summary>
        ''' Used by OnEndPopulateGridNarDobavSta as well as by direct callers of the Begin/End
        ''' pattern.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridNarDobavSta(ByVal result As System.IAsyncResult, ByRef sMessage As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRM.RobnoResponse =  CType(Me,LineWin.CloudRM.ICloudRM).EndPopulateGridNarDobavSta(result)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Reads index 0 as FirmaID and index 1 as ZagID, matching the array built at the
        ''' InvokeAsync call for this operation.
        ''' </summary>
        Private Function OnBeginPopulateGridNarDobavSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginPopulateGridNarDobavSta(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Result layout {sMessage, table} must stay in this order, because event args built from
        ''' e.Results depend on the positions.
        ''' </summary>
        Private Function OnEndPopulateGridNarDobavSta(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndPopulateGridNarDobavSta(result, sMessage)
            Return CType(New Object() {sMessage, retVal},Object())
        End Function
        
        ''' <summary>
        ''' Runs after the End step has completed or failed. Without a subscriber to
        ''' PopulateGridNarDobavStaCompleted nothing is raised and the fetched table is discarded.
        ''' </summary>
        Private Sub OnPopulateGridNarDobavStaCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridNarDobavStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridNarDobavStaCompleted(Me, New LineWin.CloudRM.PopulateGridNarDobavStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload; forwards with no user state.
        ''' </summary>
        Public Overloads Sub PopulateGridNarDobavStaAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            Me.PopulateGridNarDobavStaAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The null checks make delegate creation happen once per client instance, on the first
        ''' Async call for this operation.
        ''' </summary>
        Public Overloads Sub PopulateGridNarDobavStaAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            If (Me.onBeginPopulateGridNarDobavStaDelegate Is Nothing) Then
                Me.onBeginPopulateGridNarDobavStaDelegate = AddressOf Me.OnBeginPopulateGridNarDobavSta
            End If
            If (Me.onEndPopulateGridNarDobavStaDelegate Is Nothing) Then
                Me.onEndPopulateGridNarDobavStaDelegate = AddressOf Me.OnEndPopulateGridNarDobavSta
            End If
            If (Me.onPopulateGridNarDobavStaCompletedDelegate Is Nothing) Then
                Me.onPopulateGridNarDobavStaCompletedDelegate = AddressOf Me.OnPopulateGridNarDobavStaCompleted
            End If
            ' Hands the begin, end and completed delegates to ClientBase, which calls them in that
            ' order on the async path.
            MyBase.InvokeAsync(Me.onBeginPopulateGridNarDobavStaDelegate, New Object() {FirmaID, ZagID}, Me.onEndPopulateGridNarDobavStaDelegate, Me.onPopulateGridNarDobavStaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes a RobnoPopulateRequest, which carries more filter fields than the item requests
        ''' used by the other operations.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridRNZag(ByVal request As LineWin.CloudRM.RobnoPopulateRequest) As LineWin.CloudRM.RobnoResponse Implements LineWin.CloudRM.ICloudRM.PopulateGridRNZag
            Return MyBase.Channel.PopulateGridRNZag(request)
        End Function
        
        ''' <summary>
        ''' Seven filter values go into one request. Godina, Mjesec, VD and Vrsta are Short, so an
        ''' Integer argument outside the Short range cannot be passed without an explicit conversion
        ''' under Option Strict.
        ''' </summary>
        Public Function PopulateGridRNZag(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByRef sMessage As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRM.RobnoPopulateRequest = New LineWin.CloudRM.RobnoPopulateRequest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            ' Calls the request-based PopulateGridRNZag through ICloudRM and then splits sMessage
            ' from retDS, as the other synchronous overloads do.
            Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).PopulateGridRNZag(inValue)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Direct channel Begin; finish it with EndPopulateGridRNZag on the same client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridRNZag(ByVal request As LineWin.CloudRM.RobnoPopulateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPopulateGridRNZag
            Return MyBase.Channel.BeginPopulateGridRNZag(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Field assignments mirror the synchronous overload exactly, so both paths send an
        ''' identical request for identical arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridRNZag(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM.RobnoPopulateRequest = New LineWin.CloudRM.RobnoPopulateRequest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            Return CType(Me,LineWin.CloudRM.ICloudRM).BeginPopulateGridRNZag(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the raw response; a service fault is raised here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridRNZag(ByVal result As System.IAsyncResult) As LineWin.CloudRM.RobnoResponse Implements LineWin.CloudRM.ICloudRM.EndPopulateGridRNZag
            Return MyBase.Channel.EndPopulateGridRNZag(result)
        End Function
        
        ''' <summary>
        ''' Used by OnEndPopulateGridRNZag to turn the response into the message and table pair.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridRNZag(ByVal result As System.IAsyncResult, ByRef sMessage As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRM.RobnoResponse =  CType(Me,LineWin.CloudRM.ICloudRM).EndPopulateGridRNZag(result)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Unboxes seven values by position: for the array {FirmaID, Godina, Konto, Mjesec, VD,
        ''' Vrsta, Juzer}, index 2 is Konto and index 3 is Mjesec, so inserting a new field means
        ''' shifting every later index here and in PopulateGridRNZagAsync together.
        ''' </summary>
        Private Function OnBeginPopulateGridRNZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Godina As Short = CType(inValues(1),Short)
            Dim Konto As String = CType(inValues(2),String)
            Dim Mjesec As Short = CType(inValues(3),Short)
            Dim VD As Short = CType(inValues(4),Short)
            Dim Vrsta As Short = CType(inValues(5),Short)
            Dim Juzer As String = CType(inValues(6),String)
            Return Me.BeginPopulateGridRNZag(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same {sMessage, table} layout as the other operations, so the completion path can treat
        ''' all of them alike.
        ''' </summary>
        Private Function OnEndPopulateGridRNZag(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndPopulateGridRNZag(result, sMessage)
            Return CType(New Object() {sMessage, retVal},Object())
        End Function
        
        ''' <summary>
        ''' Converts the ClientBase event args into PopulateGridRNZagCompletedEventArgs only when a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnPopulateGridRNZagCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridRNZagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridRNZagCompleted(Me, New LineWin.CloudRM.PopulateGridRNZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards all seven filter values with a Nothing user state.
        ''' </summary>
        Public Overloads Sub PopulateGridRNZagAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String)
            Me.PopulateGridRNZagAsync(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the three delegates for this operation; they live in fields separate from
        ''' those of the other operations.
        ''' </summary>
        Public Overloads Sub PopulateGridRNZagAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal userState As Object)
            If (Me.onBeginPopulateGridRNZagDelegate Is Nothing) Then
                Me.onBeginPopulateGridRNZagDelegate = AddressOf Me.OnBeginPopulateGridRNZag
            End If
            If (Me.onEndPopulateGridRNZagDelegate Is Nothing) Then
                Me.onEndPopulateGridRNZagDelegate = AddressOf Me.OnEndPopulateGridRNZag
            End If
            If (Me.onPopulateGridRNZagCompletedDelegate Is Nothing) Then
                Me.onPopulateGridRNZagCompletedDelegate = AddressOf Me.OnPopulateGridRNZagCompleted
            End If
            ' The boxed array keeps the Short values as Short, which matches the CType(…, Short)
            ' reads in OnBeginPopulateGridRNZag.
            MyBase.InvokeAsync(Me.onBeginPopulateGridRNZagDelegate, New Object() {FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer}, Me.onEndPopulateGridRNZagDelegate, Me.onPopulateGridRNZagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike the other operations, this one returns RobnoResponseDS, whose payload field is
        ''' returnDS rather than retDS.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridRNSta(ByVal request As LineWin.CloudRM.RobnoStavkeRequest3) As LineWin.CloudRM.RobnoResponseDS Implements LineWin.CloudRM.ICloudRM.PopulateGridRNSta
            Return MyBase.Channel.PopulateGridRNSta(request)
        End Function
        
        ''' <summary>
        ''' Takes both OtacZagID and ZagID and returns a DataSet, so the caller may receive several
        ''' tables from one call.
        ''' </summary>
        Public Function PopulateGridRNSta(ByVal FirmaID As String, ByVal OtacZagID As Integer, ByVal ZagID As Integer, ByRef sMessage As String) As System.Data.DataSet
            Dim inValue As LineWin.CloudRM.RobnoStavkeRequest3 = New LineWin.CloudRM.RobnoStavkeRequest3()
            inValue.FirmaID = FirmaID
            inValue.OtacZagID = OtacZagID
            inValue.ZagID = ZagID
            ' Goes through the interface member above, then copies sMessage out and returns
            ' returnDS.
            Dim retVal As LineWin.CloudRM.RobnoResponseDS = CType(Me,LineWin.CloudRM.ICloudRM).PopulateGridRNSta(inValue)
            sMessage = retVal.sMessage
            Return retVal.returnDS
        End Function
        
        ''' <summary>
        ''' Begin form on the channel for the DataSet-returning call; finish with
        ''' EndPopulateGridRNSta.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridRNSta(ByVal request As LineWin.CloudRM.RobnoStavkeRequest3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPopulateGridRNSta
            Return MyBase.Channel.BeginPopulateGridRNSta(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds a RobnoStavkeRequest3 with OtacZagID set before ZagID; both are Integer, so
        ''' swapping the arguments compiles and silently sends the wrong IDs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridRNSta(ByVal FirmaID As String, ByVal OtacZagID As Integer, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM.RobnoStavkeRequest3 = New LineWin.CloudRM.RobnoStavkeRequest3()
            inValue.FirmaID = FirmaID
            inValue.OtacZagID = OtacZagID
            inValue.ZagID = ZagID
            Return CType(Me,LineWin.CloudRM.ICloudRM).BeginPopulateGridRNSta(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the RobnoResponseDS as received from the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridRNSta(ByVal result As System.IAsyncResult) As LineWin.CloudRM.RobnoResponseDS Implements LineWin.CloudRM.ICloudRM.EndPopulateGridRNSta
            Return MyBase.Channel.EndPopulateGridRNSta(result)
        End Function
        
        ''' <summary>
        ''' Splits the response into sMessage and returnDS, the DataSet counterpart of the other End
        ''' overloads.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridRNSta(ByVal result As System.IAsyncResult, ByRef sMessage As String) As System.Data.DataSet
            Dim retVal As LineWin.CloudRM.RobnoResponseDS =  CType(Me,LineWin.CloudRM.ICloudRM).EndPopulateGridRNSta(result)
            sMessage = retVal.sMessage
            Return retVal.returnDS
        End Function
        
        ''' <summary>
        ''' Index 1 is OtacZagID and index 2 is ZagID; both are Integer, so a swap here would not
        ''' fail at run time.
        ''' </summary>
        Private Function OnBeginPopulateGridRNSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim OtacZagID As Integer = CType(inValues(1),Integer)
            Dim ZagID As Integer = CType(inValues(2),Integer)
            Return Me.BeginPopulateGridRNSta(FirmaID, OtacZagID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The second element of the result array is a DataSet here, not a DataTable, so code
        ''' reading e.Results(1) must expect that type.
        ''' </summary>
        Private Function OnEndPopulateGridRNSta(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndPopulateGridRNSta(result, sMessage)
            Return CType(New Object() {sMessage, retVal},Object())
        End Function
        
        ''' <summary>
        ''' Raised on the context captured by InvokeAsync, and only when something handles
        ''' PopulateGridRNStaCompleted.
        ''' </summary>
        Private Sub OnPopulateGridRNStaCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridRNStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridRNStaCompleted(Me, New LineWin.CloudRM.PopulateGridRNStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with no user state.
        ''' </summary>
        Public Overloads Sub PopulateGridRNStaAsync(ByVal FirmaID As String, ByVal OtacZagID As Integer, ByVal ZagID As Integer)
            Me.PopulateGridRNStaAsync(FirmaID, OtacZagID, ZagID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate caching as the other Async operations, held in this operation's own
        ''' fields.
        ''' </summary>
        Public Overloads Sub PopulateGridRNStaAsync(ByVal FirmaID As String, ByVal OtacZagID As Integer, ByVal ZagID As Integer, ByVal userState As Object)
            If (Me.onBeginPopulateGridRNStaDelegate Is Nothing) Then
                Me.onBeginPopulateGridRNStaDelegate = AddressOf Me.OnBeginPopulateGridRNSta
            End If
            If (Me.onEndPopulateGridRNStaDelegate Is Nothing) Then
                Me.onEndPopulateGridRNStaDelegate = AddressOf Me.OnEndPopulateGridRNSta
            End If
            If (Me.onPopulateGridRNStaCompletedDelegate Is Nothing) Then
                Me.onPopulateGridRNStaCompletedDelegate = AddressOf Me.OnPopulateGridRNStaCompleted
            End If
            ' Array order {FirmaID, OtacZagID, ZagID} must match OnBeginPopulateGridRNSta.
            MyBase.InvokeAsync(Me.onBeginPopulateGridRNStaDelegate, New Object() {FirmaID, OtacZagID, ZagID}, Me.onEndPopulateGridRNStaDelegate, Me.onPopulateGridRNStaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Uses the same RobnoStavkeRequest3 as PopulateGridRNSta but returns a RobnoResponse with
        ''' a single table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateLookupNaStavkamaRN(ByVal request As LineWin.CloudRM.RobnoStavkeRequest3) As LineWin.CloudRM.RobnoResponse Implements LineWin.CloudRM.ICloudRM.PopulateLookupNaStavkamaRN
            Return MyBase.Channel.PopulateLookupNaStavkamaRN(request)
        End Function
        
        ''' <summary>
        ''' Same three inputs as PopulateGridRNSta, but the result is the DataTable from retDS.
        ''' </summary>
        Public Function PopulateLookupNaStavkamaRN(ByVal FirmaID As String, ByVal OtacZagID As Integer, ByVal ZagID As Integer, ByRef sMessage As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRM.RobnoStavkeRequest3 = New LineWin.CloudRM.RobnoStavkeRequest3()
            inValue.FirmaID = FirmaID
            inValue.OtacZagID = OtacZagID
            inValue.ZagID = ZagID
            ' The interface cast selects the request-based member, which forwards to the channel.
            Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).PopulateLookupNaStavkamaRN(inValue)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Channel Begin call; the matching End is EndPopulateGridLookupNaStavkamaRN's request-free
        ''' counterpart, EndPopulateLookupNaStavkamaRN.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateLookupNaStavkamaRN(ByVal request As LineWin.CloudRM.RobnoStavkeRequest3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPopulateLookupNaStavkamaRN
            Return MyBase.Channel.BeginPopulateLookupNaStavkamaRN(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the request and dispatches through the interface Begin member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateLookupNaStavkamaRN(ByVal FirmaID As String, ByVal OtacZagID As Integer, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM.RobnoStavkeRequest3 = New LineWin.CloudRM.RobnoStavkeRequest3()
            inValue.FirmaID = FirmaID
            inValue.OtacZagID = OtacZagID
            inValue.ZagID = ZagID
            Return CType(Me,LineWin.CloudRM.ICloudRM).BeginPopulateLookupNaStavkamaRN(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the lookup data arrives or a fault is thrown.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateLookupNaStavkamaRN(ByVal result As System.IAsyncResult) As LineWin.CloudRM.RobnoResponse Implements LineWin.CloudRM.ICloudRM.EndPopulateLookupNaStavkamaRN
            Return MyBase.Channel.EndPopulateLookupNaStavkamaRN(result)
        End Function
        
        ''' <summary>
        ''' Copies sMessage out and returns the table, matching the synchronous overload's output.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateLookupNaStavkamaRN(ByVal result As System.IAsyncResult, ByRef sMessage As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRM.RobnoResponse =  CType(Me,LineWin.CloudRM.ICloudRM).EndPopulateLookupNaStavkamaRN(result)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Positions 0, 1 and 2 hold FirmaID, OtacZagID and ZagID, as packed in
        ''' PopulateLookupNaStavkamaRNAsync.
        ''' </summary>
        Private Function OnBeginPopulateLookupNaStavkamaRN(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim OtacZagID As Integer = CType(inValues(1),Integer)
            Dim ZagID As Integer = CType(inValues(2),Integer)
            Return Me.BeginPopulateLookupNaStavkamaRN(FirmaID, OtacZagID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Produces {sMessage, table}; an exception from the End call reaches handlers as e.Error
        ''' instead.
        ''' </summary>
        Private Function OnEndPopulateLookupNaStavkamaRN(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndPopulateLookupNaStavkamaRN(result, sMessage)
            Return CType(New Object() {sMessage, retVal},Object())
        End Function
        
        ''' <summary>
        ''' Skips building event args when no handler is attached.
        ''' </summary>
        Private Sub OnPopulateLookupNaStavkamaRNCompleted(ByVal state As Object)
            If (Not (Me.PopulateLookupNaStavkamaRNCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateLookupNaStavkamaRNCompleted(Me, New LineWin.CloudRM.PopulateLookupNaStavkamaRNCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No user state is passed, so handlers receive Nothing as UserState.
        ''' </summary>
        Public Overloads Sub PopulateLookupNaStavkamaRNAsync(ByVal FirmaID As String, ByVal OtacZagID As Integer, ByVal ZagID As Integer)
            Me.PopulateLookupNaStavkamaRNAsync(FirmaID, OtacZagID, ZagID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates this operation's three delegates on first use and reuses them afterwards.
        ''' </summary>
        Public Overloads Sub PopulateLookupNaStavkamaRNAsync(ByVal FirmaID As String, ByVal OtacZagID As Integer, ByVal ZagID As Integer, ByVal userState As Object)
            If (Me.onBeginPopulateLookupNaStavkamaRNDelegate Is Nothing) Then
                Me.onBeginPopulateLookupNaStavkamaRNDelegate = AddressOf Me.OnBeginPopulateLookupNaStavkamaRN
            End If
            If (Me.onEndPopulateLookupNaStavkamaRNDelegate Is Nothing) Then
                Me.onEndPopulateLookupNaStavkamaRNDelegate = AddressOf Me.OnEndPopulateLookupNaStavkamaRN
            End If
            If (Me.onPopulateLookupNaStavkamaRNCompletedDelegate Is Nothing) Then
                Me.onPopulateLookupNaStavkamaRNCompletedDelegate = AddressOf Me.OnPopulateLookupNaStavkamaRNCompleted
            End If
            ' Starts the async call and returns immediately; the result arrives through
            ' PopulateLookupNaStavkamaRNCompleted.
            MyBase.InvokeAsync(Me.onBeginPopulateLookupNaStavkamaRNDelegate, New Object() {FirmaID, OtacZagID, ZagID}, Me.onEndPopulateLookupNaStavkamaRNDelegate, Me.onPopulateLookupNaStavkamaRNCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request-based form sent straight to the channel with a FirmaID and ZagID request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridStaSerBr_Lokacija(ByVal request As LineWin.CloudRM.RobnoStavkeRequest) As LineWin.CloudRM.RobnoResponse Implements LineWin.CloudRM.ICloudRM.PopulateGridStaSerBr_Lokacija
            Return MyBase.Channel.PopulateGridStaSerBr_Lokacija(request)
        End Function
        
        ''' <summary>
        ''' Blocks for the reply, assigns sMessage, and returns retDS as a DataTable.
        ''' </summary>
        Public Function PopulateGridStaSerBr_Lokacija(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRM.RobnoStavkeRequest = New LineWin.CloudRM.RobnoStavkeRequest()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).PopulateGridStaSerBr_Lokacija(inValue)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Channel Begin for this operation; finish with EndPopulateGridStaSerBr_Lokacija.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridStaSerBr_Lokacija(ByVal request As LineWin.CloudRM.RobnoStavkeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPopulateGridStaSerBr_Lokacija
            Return MyBase.Channel.BeginPopulateGridStaSerBr_Lokacija(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the two-field request and routes it through the interface Begin member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridStaSerBr_Lokacija(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM.RobnoStavkeRequest = New LineWin.CloudRM.RobnoStavkeRequest()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            Return CType(Me,LineWin.CloudRM.ICloudRM).BeginPopulateGridStaSerBr_Lokacija(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the raw response and raises any service fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridStaSerBr_Lokacija(ByVal result As System.IAsyncResult) As LineWin.CloudRM.RobnoResponse Implements LineWin.CloudRM.ICloudRM.EndPopulateGridStaSerBr_Lokacija
            Return MyBase.Channel.EndPopulateGridStaSerBr_Lokacija(result)
        End Function
        
        ''' <summary>
        ''' Splits the response for callers of the flattened Begin/End pair and for
        ''' OnEndPopulateGridStaSerBr_Lokacija.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridStaSerBr_Lokacija(ByVal result As System.IAsyncResult, ByRef sMessage As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRM.RobnoResponse =  CType(Me,LineWin.CloudRM.ICloudRM).EndPopulateGridStaSerBr_Lokacija(result)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Index 0 is FirmaID and index 1 is ZagID, the same layout as the other two-argument
        ''' operations.
        ''' </summary>
        Private Function OnBeginPopulateGridStaSerBr_Lokacija(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginPopulateGridStaSerBr_Lokacija(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Result array {sMessage, table}; its order is what the completed event args read.
        ''' </summary>
        Private Function OnEndPopulateGridStaSerBr_Lokacija(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndPopulateGridStaSerBr_Lokacija(result, sMessage)
            Return CType(New Object() {sMessage, retVal},Object())
        End Function
        
        ''' <summary>
        ''' Raises PopulateGridStaSerBr_LokacijaCompleted only when a handler is attached; otherwise
        ''' the result is dropped.
        ''' </summary>
        Private Sub OnPopulateGridStaSerBr_LokacijaCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridStaSerBr_LokacijaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridStaSerBr_LokacijaCompleted(Me, New LineWin.CloudRM.PopulateGridStaSerBr_LokacijaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the overload that takes a userState, passing Nothing.
        ''' </summary>
        Public Overloads Sub PopulateGridStaSerBr_LokacijaAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            Me.PopulateGridStaSerBr_LokacijaAsync(FirmaID, ZagID, Nothing)
        End Sub
        
    End Class
    
End Namespace
