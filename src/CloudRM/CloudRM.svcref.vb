' Wraps a WCF service contract in a client that offers each operation three ways: a blocking call,
' a Begin/End pair, and an Async method that raises a Completed event. Blocking and Begin/End
' calls go through the members that implement ICloudRM and on to MyBase.Channel. For the three
' grid operations, extra overloads pack loose arguments into a RobnoPopulateRequest and split the
' RobnoResponse into a ByRef sMessage and a returned DataTable. The Async path gives
' ClientBase.InvokeAsync three cached delegates: OnBegin unpacks an Object array by position,
' OnEnd packs the results into a new array, and the Completed handler wraps them in event args.
' Each OnBegin reads the array in the order its Async method packs it, so the two must always
' change together.
Option Strict Off
Option Explicit On

Namespace CloudRM
    
    Partial Public Class CloudRMClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM)
        Implements LineWin.CloudRM.ICloudRM
        
        ''' <summary>
        ''' Completes a PopulateGridPredracunaZaServise call started by the matching Begin method.
        ''' The interface End member returns the whole RobnoResponse, and this overload splits it:
        ''' the message goes back through ByRef sMessage and the table is the return value.
        ''' EditorBrowsable Advanced hides this overload from default IntelliSense lists.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridPredracunaZaServise(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataTable
            ' Casting Me to ICloudRM picks the interface End member, which passes the IAsyncResult
            ' on to the channel. That IAsyncResult has to be the one the Begin call on this same
            ' client returned.
            Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).EndPopulateGridPredracunaZaServise(result)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' InvokeAsync calls this with the Object array built in
        ''' PopulateGridPredracunaZaServiseAsync. Each index here must match the position used
        ''' there: inValues(1) is Godina because Godina is the second element packed.
        ''' </summary>
        Private Function OnBeginPopulateGridPredracunaZaServise(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' With Option Strict Off, CType from Object converts at run time. A boxed value of
            ' another numeric type becomes a Short, and a value outside -32768 to 32767 throws
            ' OverflowException, which InvokeAsync reports as e.Error.
            Dim Godina As Short = CType(inValues(1),Short)
            Dim Konto As String = CType(inValues(2),String)
            Dim Mjesec As Short = CType(inValues(3),Short)
            Dim VD As Short = CType(inValues(4),Short)
            Dim Vrsta As Short = CType(inValues(5),Short)
            Dim Juzer As String = CType(inValues(6),String)
            ' Calling the typed Begin overload reuses its request-building code, so the
            ' asynchronous path sends exactly the same RobnoPopulateRequest as a direct Begin
            ' call.
            Return Me.BeginPopulateGridPredracunaZaServise(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Runs when the channel call completes. The array it returns becomes e.Results in the
        ''' completed event, with sMessage at index 0 and the DataTable at index 1.
        ''' </summary>
        Private Function OnEndPopulateGridPredracunaZaServise(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization returns the default for String, which is Nothing.
            ' This gives the ByRef argument a defined starting value before End overwrites it.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataTable = Me.EndPopulateGridPredracunaZaServise(result, sMessage)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' InvokeAsync calls this after OnEnd, on the synchronization context that was current when
        ''' the call started. Handlers therefore run in the same context as the caller, such as a
        ''' Windows Forms UI thread.
        ''' </summary>
        Private Sub OnPopulateGridPredracunaZaServiseCompleted(ByVal state As Object)
            ' PopulateGridPredracunaZaServiseCompletedEvent is the backing field VB generates for
            ' the event. When nobody is subscribed, no event args are built and the call's results
            ' are dropped.
            If (Not (Me.PopulateGridPredracunaZaServiseCompletedEvent) Is Nothing) Then
                ' The state object is the InvokeAsyncCompletedEventArgs that ClientBase builds. If
                ' End threw, Results is Nothing and Error holds the exception, so handlers must
                ' check Error before reading results.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridPredracunaZaServiseCompleted(Me, New LineWin.CloudRM.PopulateGridPredracunaZaServiseCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState. Use the other overload when several calls may be
        ''' outstanding and a handler must tell them apart.
        ''' </summary>
        Public Overloads Sub PopulateGridPredracunaZaServiseAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String)
            Me.PopulateGridPredracunaZaServiseAsync(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the operation without blocking and without Begin/End bookkeeping. The outcome,
        ''' including any fault, arrives only through PopulateGridPredracunaZaServiseCompleted.
        ''' </summary>
        Public Overloads Sub PopulateGridPredracunaZaServiseAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal userState As Object)
            ' Each of the three delegates is created on the first call and kept in a field, so
            ' later calls on this client reuse the same instances.
            If (Me.onBeginPopulateGridPredracunaZaServiseDelegate Is Nothing) Then
                Me.onBeginPopulateGridPredracunaZaServiseDelegate = AddressOf Me.OnBeginPopulateGridPredracunaZaServise
            End If
            If (Me.onEndPopulateGridPredracunaZaServiseDelegate Is Nothing) Then
                Me.onEndPopulateGridPredracunaZaServiseDelegate = AddressOf Me.OnEndPopulateGridPredracunaZaServise
            End If
            If (Me.onPopulateGridPredracunaZaServiseCompletedDelegate Is Nothing) Then
                Me.onPopulateGridPredracunaZaServiseCompletedDelegate = AddressOf Me.OnPopulateGridPredracunaZaServiseCompleted
            End If
            ' The array order FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer is what the OnBegin
            ' method reads back by index. userState is carried through unchanged to e.UserState.
            MyBase.InvokeAsync(Me.onBeginPopulateGridPredracunaZaServiseDelegate, New Object() {FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer}, Me.onEndPopulateGridPredracunaZaServiseDelegate, Me.onPopulateGridPredracunaZaServiseCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that takes the message contract type directly. This is the member mapped
        ''' to ICloudRM, and the flattened overload below funnels into it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function PopulateGridDnevnihFakturaZaServise(ByVal request As LineWin.CloudRM.RobnoPopulateRequest) As LineWin.CloudRM.RobnoResponse Implements LineWin.CloudRM.ICloudRM.PopulateGridDnevnihFakturaZaServise
            ' MyBase.Channel is the proxy ClientBase creates for ICloudRM. The first call through
            ' it opens the client if it has not already been opened.
            Return MyBase.Channel.PopulateGridDnevnihFakturaZaServise(request)
        End Function
        
        ''' <summary>
        ''' Flattened form of the request. The seven arguments become RobnoPopulateRequest
        ''' properties, and the RobnoResponse is split into sMessage and the DataTable in retDS.
        ''' </summary>
        Public Overloads Function PopulateGridDnevnihFakturaZaServise(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRM.RobnoPopulateRequest = New LineWin.CloudRM.RobnoPopulateRequest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            ' The cast selects the request-taking overload through the interface, so both public
            ' overloads share one path to the channel.
            Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).PopulateGridDnevnihFakturaZaServise(inValue)
            ' sMessage is assigned only after the call returns. If the call throws, the caller's
            ' variable keeps the value it had before.
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Starts the call using the message contract. Pass the returned IAsyncResult to
        ''' EndPopulateGridDnevnihFakturaZaServise on this client to get the response or the
        ''' exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridDnevnihFakturaZaServise(ByVal request As LineWin.CloudRM.RobnoPopulateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPopulateGridDnevnihFakturaZaServise
            Return MyBase.Channel.BeginPopulateGridDnevnihFakturaZaServise(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same RobnoPopulateRequest as the blocking flattened overload and is also what
        ''' OnBeginPopulateGridDnevnihFakturaZaServise calls. A new request field has to be set here
        ''' and in the blocking overload alike.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridDnevnihFakturaZaServise(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM.RobnoPopulateRequest = New LineWin.CloudRM.RobnoPopulateRequest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            Return CType(Me,LineWin.CloudRM.ICloudRM).BeginPopulateGridDnevnihFakturaZaServise(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridDnevnihFakturaZaServise(ByVal result As System.IAsyncResult) As LineWin.CloudRM.RobnoResponse Implements LineWin.CloudRM.ICloudRM.EndPopulateGridDnevnihFakturaZaServise
            ' Service faults for an asynchronous call surface here, when the call is completed,
            ' rather than at Begin.
            Return MyBase.Channel.EndPopulateGridDnevnihFakturaZaServise(result)
        End Function
        
        ''' <summary>
        ''' Unwraps the response both for direct callers and for
        ''' OnEndPopulateGridDnevnihFakturaZaServise, so the event path and the Begin/End path
        ''' return identical values.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridDnevnihFakturaZaServise(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).EndPopulateGridDnevnihFakturaZaServise(result)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Index order mirrors the array built in PopulateGridDnevnihFakturaZaServiseAsync. If
        ''' either side is reordered, same-typed arguments are swapped without any error, such as
        ''' FirmaID and Konto (both strings) or Godina and Mjesec (both Short).
        ''' </summary>
        Private Function OnBeginPopulateGridDnevnihFakturaZaServise(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Godina As Short = CType(inValues(1),Short)
            Dim Konto As String = CType(inValues(2),String)
            Dim Mjesec As Short = CType(inValues(3),Short)
            Dim VD As Short = CType(inValues(4),Short)
            Dim Vrsta As Short = CType(inValues(5),Short)
            Dim Juzer As String = CType(inValues(6),String)
            Return Me.BeginPopulateGridDnevnihFakturaZaServise(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs sMessage first and the table second. The event args receive this array as
        ''' e.Results, so anything reading those args depends on this order.
        ''' </summary>
        Private Function OnEndPopulateGridDnevnihFakturaZaServise(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataTable = Me.EndPopulateGridDnevnihFakturaZaServise(result, sMessage)
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnPopulateGridDnevnihFakturaZaServiseCompleted(ByVal state As Object)
            ' The event args are built only when a handler is attached, so no args object is
            ' created for a call nobody listens to.
            If (Not (Me.PopulateGridDnevnihFakturaZaServiseCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                ' Forwards results, error, cancellation flag and userState unchanged; the event
                ' args type decides how Results is exposed.
                RaiseEvent PopulateGridDnevnihFakturaZaServiseCompleted(Me, New LineWin.CloudRM.PopulateGridDnevnihFakturaZaServiseCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub PopulateGridDnevnihFakturaZaServiseAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String)
            Me.PopulateGridDnevnihFakturaZaServiseAsync(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts PopulateGridDnevnihFakturaZaServise in the background. Its result is reported
        ''' only through PopulateGridDnevnihFakturaZaServiseCompleted.
        ''' </summary>
        Public Overloads Sub PopulateGridDnevnihFakturaZaServiseAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal userState As Object)
            ' The delegates belong to each client instance, so a new client builds its own set on
            ' its first asynchronous call.
            If (Me.onBeginPopulateGridDnevnihFakturaZaServiseDelegate Is Nothing) Then
                Me.onBeginPopulateGridDnevnihFakturaZaServiseDelegate = AddressOf Me.OnBeginPopulateGridDnevnihFakturaZaServise
            End If
            If (Me.onEndPopulateGridDnevnihFakturaZaServiseDelegate Is Nothing) Then
                Me.onEndPopulateGridDnevnihFakturaZaServiseDelegate = AddressOf Me.OnEndPopulateGridDnevnihFakturaZaServise
            End If
            If (Me.onPopulateGridDnevnihFakturaZaServiseCompletedDelegate Is Nothing) Then
                Me.onPopulateGridDnevnihFakturaZaServiseCompletedDelegate = AddressOf Me.OnPopulateGridDnevnihFakturaZaServiseCompleted
            End If
            ' Seven values are boxed in signature order. The Short arguments are boxed as Short,
            ' so the CType calls in OnBegin need no numeric conversion.
            MyBase.InvokeAsync(Me.onBeginPopulateGridDnevnihFakturaZaServiseDelegate, New Object() {FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer}, Me.onEndPopulateGridDnevnihFakturaZaServiseDelegate, Me.onPopulateGridDnevnihFakturaZaServiseCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking PopulateGridNarudzbuKupacaZaServise call with the message contract. It sends
        ''' the same RobnoPopulateRequest shape as the two other grid operations.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function PopulateGridNarudzbuKupacaZaServise(ByVal request As LineWin.CloudRM.RobnoPopulateRequest) As LineWin.CloudRM.RobnoResponse Implements LineWin.CloudRM.ICloudRM.PopulateGridNarudzbuKupacaZaServise
            Return MyBase.Channel.PopulateGridNarudzbuKupacaZaServise(request)
        End Function
        
        ''' <summary>
        ''' Same packing as the other grid operations: seven arguments in, sMessage and the retDS
        ''' table out.
        ''' </summary>
        Public Overloads Function PopulateGridNarudzbuKupacaZaServise(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRM.RobnoPopulateRequest = New LineWin.CloudRM.RobnoPopulateRequest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            ' Going through the interface keeps a single call path, so both overloads behave the
            ' same on faults and on channel state.
            Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).PopulateGridNarudzbuKupacaZaServise(inValue)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Interface-mapped Begin that passes the request straight to the channel. The flattened
        ''' Begin overload below and the Async path both end up here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridNarudzbuKupacaZaServise(ByVal request As LineWin.CloudRM.RobnoPopulateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPopulateGridNarudzbuKupacaZaServise
            Return MyBase.Channel.BeginPopulateGridNarudzbuKupacaZaServise(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the request for callers of the APM pattern and for
        ''' OnBeginPopulateGridNarudzbuKupacaZaServise.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridNarudzbuKupacaZaServise(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM.RobnoPopulateRequest = New LineWin.CloudRM.RobnoPopulateRequest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            Return CType(Me,LineWin.CloudRM.ICloudRM).BeginPopulateGridNarudzbuKupacaZaServise(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridNarudzbuKupacaZaServise(ByVal result As System.IAsyncResult) As LineWin.CloudRM.RobnoResponse Implements LineWin.CloudRM.ICloudRM.EndPopulateGridNarudzbuKupacaZaServise
            ' Returns the raw RobnoResponse. The overload below splits it for callers that want
            ' only the message and the table.
            Return MyBase.Channel.EndPopulateGridNarudzbuKupacaZaServise(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridNarudzbuKupacaZaServise(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataTable
            ' The IAsyncResult must come from BeginPopulateGridNarudzbuKupacaZaServise on this
            ' client. A result from another operation's Begin cannot be completed here.
            Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).EndPopulateGridNarudzbuKupacaZaServise(result)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Reads the seven values at the same indices PopulateGridNarudzbuKupacaZaServiseAsync
        ''' packs them. For example, inValues(6) is Juzer because Juzer is last in that array.
        ''' </summary>
        Private Function OnBeginPopulateGridNarudzbuKupacaZaServise(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Godina As Short = CType(inValues(1),Short)
            Dim Konto As String = CType(inValues(2),String)
            Dim Mjesec As Short = CType(inValues(3),Short)
            Dim VD As Short = CType(inValues(4),Short)
            Dim Vrsta As Short = CType(inValues(5),Short)
            Dim Juzer As String = CType(inValues(6),String)
            Return Me.BeginPopulateGridNarudzbuKupacaZaServise(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, callback, asyncState)
        End Function
        
        Private Function OnEndPopulateGridNarudzbuKupacaZaServise(ByVal result As System.IAsyncResult) As Object()
            ' Gives the ByRef argument a starting value of Nothing before End writes the service's
            ' message into it.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataTable = Me.EndPopulateGridNarudzbuKupacaZaServise(result, sMessage)
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnPopulateGridNarudzbuKupacaZaServiseCompleted(ByVal state As Object)
            ' Checking the backing field first means handlers added after the call started still
            ' receive the result, while an unobserved call raises nothing.
            If (Not (Me.PopulateGridNarudzbuKupacaZaServiseCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridNarudzbuKupacaZaServiseCompleted(Me, New LineWin.CloudRM.PopulateGridNarudzbuKupacaZaServiseCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub PopulateGridNarudzbuKupacaZaServiseAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String)
            Me.PopulateGridNarudzbuKupacaZaServiseAsync(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, Nothing)
        End Sub
        
        ''' <summary>
        ''' All three delegates are set before InvokeAsync runs, because InvokeAsync needs the
        ''' begin, end and completed steps together.
        ''' </summary>
        Public Overloads Sub PopulateGridNarudzbuKupacaZaServiseAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal userState As Object)
            If (Me.onBeginPopulateGridNarudzbuKupacaZaServiseDelegate Is Nothing) Then
                Me.onBeginPopulateGridNarudzbuKupacaZaServiseDelegate = AddressOf Me.OnBeginPopulateGridNarudzbuKupacaZaServise
            End If
            If (Me.onEndPopulateGridNarudzbuKupacaZaServiseDelegate Is Nothing) Then
                Me.onEndPopulateGridNarudzbuKupacaZaServiseDelegate = AddressOf Me.OnEndPopulateGridNarudzbuKupacaZaServise
            End If
            If (Me.onPopulateGridNarudzbuKupacaZaServiseCompletedDelegate Is Nothing) Then
                Me.onPopulateGridNarudzbuKupacaZaServiseCompletedDelegate = AddressOf Me.OnPopulateGridNarudzbuKupacaZaServiseCompleted
            End If
            ' userState is only passed along. Nothing in this client reads it, so callers may use
            ' any object, or Nothing, to match results to requests.
            MyBase.InvokeAsync(Me.onBeginPopulateGridNarudzbuKupacaZaServiseDelegate, New Object() {FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer}, Me.onEndPopulateGridNarudzbuKupacaZaServiseDelegate, Me.onPopulateGridNarudzbuKupacaZaServiseCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike the grid operations, this one takes plain parameters and returns a DataSet
        ''' directly. There is no request to build or response to split.
        ''' </summary>
        Public Function FaktServis_DnevneFakture(ByVal FirmaID As String, ByVal Partner As String, ByVal Skladiste As Short, ByVal VD_SamoPrviBroj As Short) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.FaktServis_DnevneFakture
            Return MyBase.Channel.FaktServis_DnevneFakture(FirmaID, Partner, Skladiste, VD_SamoPrviBroj)
        End Function
        
        ''' <summary>
        ''' Passes the four arguments and the APM callback straight to the channel. The returned
        ''' IAsyncResult must be completed with EndFaktServis_DnevneFakture.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFaktServis_DnevneFakture(ByVal FirmaID As String, ByVal Partner As String, ByVal Skladiste As Short, ByVal VD_SamoPrviBroj As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginFaktServis_DnevneFakture
            Return MyBase.Channel.BeginFaktServis_DnevneFakture(FirmaID, Partner, Skladiste, VD_SamoPrviBroj, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFaktServis_DnevneFakture(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndFaktServis_DnevneFakture
            Return MyBase.Channel.EndFaktServis_DnevneFakture(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the four elements in the order FaktServis_DnevneFaktureAsync packs them:
        ''' FirmaID, Partner, Skladiste, VD_SamoPrviBroj.
        ''' </summary>
        Private Function OnBeginFaktServis_DnevneFakture(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Partner As String = CType(inValues(1),String)
            Dim Skladiste As Short = CType(inValues(2),Short)
            Dim VD_SamoPrviBroj As Short = CType(inValues(3),Short)
            Return Me.BeginFaktServis_DnevneFakture(FirmaID, Partner, Skladiste, VD_SamoPrviBroj, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns a one-element array, so e.Results(0) holds the DataSet.
        ''' </summary>
        Private Function OnEndFaktServis_DnevneFakture(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndFaktServis_DnevneFakture(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises FaktServis_DnevneFaktureCompleted only when a handler exists, wrapping results,
        ''' error, cancellation and userState in its event args.
        ''' </summary>
        Private Sub OnFaktServis_DnevneFaktureCompleted(ByVal state As Object)
            If (Not (Me.FaktServis_DnevneFaktureCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent FaktServis_DnevneFaktureCompleted(Me, New LineWin.CloudRM.FaktServis_DnevneFaktureCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub FaktServis_DnevneFaktureAsync(ByVal FirmaID As String, ByVal Partner As String, ByVal Skladiste As Short, ByVal VD_SamoPrviBroj As Short)
            Me.FaktServis_DnevneFaktureAsync(FirmaID, Partner, Skladiste, VD_SamoPrviBroj, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the three delegates on first use and starts the call. The four arguments are
        ''' boxed in signature order for OnBeginFaktServis_DnevneFakture.
        ''' </summary>
        Public Overloads Sub FaktServis_DnevneFaktureAsync(ByVal FirmaID As String, ByVal Partner As String, ByVal Skladiste As Short, ByVal VD_SamoPrviBroj As Short, ByVal userState As Object)
            If (Me.onBeginFaktServis_DnevneFaktureDelegate Is Nothing) Then
                Me.onBeginFaktServis_DnevneFaktureDelegate = AddressOf Me.OnBeginFaktServis_DnevneFakture
            End If
            If (Me.onEndFaktServis_DnevneFaktureDelegate Is Nothing) Then
                Me.onEndFaktServis_DnevneFaktureDelegate = AddressOf Me.OnEndFaktServis_DnevneFakture
            End If
            If (Me.onFaktServis_DnevneFaktureCompletedDelegate Is Nothing) Then
                Me.onFaktServis_DnevneFaktureCompletedDelegate = AddressOf Me.OnFaktServis_DnevneFaktureCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginFaktServis_DnevneFaktureDelegate, New Object() {FirmaID, Partner, Skladiste, VD_SamoPrviBroj}, Me.onEndFaktServis_DnevneFaktureDelegate, Me.onFaktServis_DnevneFaktureCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that passes FirmaID and xNiz through unchanged and returns the service's
        ''' DataSet.
        ''' </summary>
        Public Function FaktServis_StavkeVisePredracuna(ByVal FirmaID As String, ByVal xNiz As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.FaktServis_StavkeVisePredracuna
            Return MyBase.Channel.FaktServis_StavkeVisePredracuna(FirmaID, xNiz)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFaktServis_StavkeVisePredracuna(ByVal FirmaID As String, ByVal xNiz As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginFaktServis_StavkeVisePredracuna
            Return MyBase.Channel.BeginFaktServis_StavkeVisePredracuna(FirmaID, xNiz, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFaktServis_StavkeVisePredracuna(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndFaktServis_StavkeVisePredracuna
            Return MyBase.Channel.EndFaktServis_StavkeVisePredracuna(result)
        End Function
        
        ''' <summary>
        ''' Two string elements are read by position. Swapping them in the Async packing would send
        ''' FirmaID as xNiz without any error.
        ''' </summary>
        Private Function OnBeginFaktServis_StavkeVisePredracuna(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xNiz As String = CType(inValues(1),String)
            Return Me.BeginFaktServis_StavkeVisePredracuna(FirmaID, xNiz, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The DataSet is the only result, so the array has a single element.
        ''' </summary>
        Private Function OnEndFaktServis_StavkeVisePredracuna(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndFaktServis_StavkeVisePredracuna(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Same completion pattern as the other operations. Handlers read the DataSet from the
        ''' event args only when Error is Nothing.
        ''' </summary>
        Private Sub OnFaktServis_StavkeVisePredracunaCompleted(ByVal state As Object)
            If (Not (Me.FaktServis_StavkeVisePredracunaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent FaktServis_StavkeVisePredracunaCompleted(Me, New LineWin.CloudRM.FaktServis_StavkeVisePredracunaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub FaktServis_StavkeVisePredracunaAsync(ByVal FirmaID As String, ByVal xNiz As String)
            Me.FaktServis_StavkeVisePredracunaAsync(FirmaID, xNiz, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts FaktServis_StavkeVisePredracuna in the background. userState comes back as
        ''' e.UserState.
        ''' </summary>
        Public Overloads Sub FaktServis_StavkeVisePredracunaAsync(ByVal FirmaID As String, ByVal xNiz As String, ByVal userState As Object)
            If (Me.onBeginFaktServis_StavkeVisePredracunaDelegate Is Nothing) Then
                Me.onBeginFaktServis_StavkeVisePredracunaDelegate = AddressOf Me.OnBeginFaktServis_StavkeVisePredracuna
            End If
            If (Me.onEndFaktServis_StavkeVisePredracunaDelegate Is Nothing) Then
                Me.onEndFaktServis_StavkeVisePredracunaDelegate = AddressOf Me.OnEndFaktServis_StavkeVisePredracuna
            End If
            If (Me.onFaktServis_StavkeVisePredracunaCompletedDelegate Is Nothing) Then
                Me.onFaktServis_StavkeVisePredracunaCompletedDelegate = AddressOf Me.OnFaktServis_StavkeVisePredracunaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginFaktServis_StavkeVisePredracunaDelegate, New Object() {FirmaID, xNiz}, Me.onEndFaktServis_StavkeVisePredracunaDelegate, Me.onFaktServis_StavkeVisePredracunaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns nothing. Completing without an exception is the only sign of success.
        ''' </summary>
        Public Sub Fakture_UbaciBF(ByVal FirmaID As String, ByVal FazID As Integer, ByVal BF As String) Implements LineWin.CloudRM.ICloudRM.Fakture_UbaciBF
            MyBase.Channel.Fakture_UbaciBF(FirmaID, FazID, BF)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakture_UbaciBF(ByVal FirmaID As String, ByVal FazID As Integer, ByVal BF As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginFakture_UbaciBF
            Return MyBase.Channel.BeginFakture_UbaciBF(FirmaID, FazID, BF, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndFakture_UbaciBF(ByVal result As System.IAsyncResult) Implements LineWin.CloudRM.ICloudRM.EndFakture_UbaciBF
            MyBase.Channel.EndFakture_UbaciBF(result)
        End Sub
        
        ''' <summary>
        ''' FazID is read back as Integer. With Option Strict Off, CType would also convert other
        ''' boxed numeric types, throwing OverflowException if the value does not fit.
        ''' </summary>
        Private Function OnBeginFakture_UbaciBF(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim FazID As Integer = CType(inValues(1),Integer)
            Dim BF As String = CType(inValues(2),String)
            Return Me.BeginFakture_UbaciBF(FirmaID, FazID, BF, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The operation has no results, so Nothing is returned instead of an array. End is still
        ''' called so the call completes and any exception reaches e.Error.
        ''' </summary>
        Private Function OnEndFakture_UbaciBF(ByVal result As System.IAsyncResult) As Object()
            Me.EndFakture_UbaciBF(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Builds plain AsyncCompletedEventArgs because there are no results to carry, only Error,
        ''' Cancelled and UserState.
        ''' </summary>
        Private Sub OnFakture_UbaciBFCompleted(ByVal state As Object)
            If (Not (Me.Fakture_UbaciBFCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fakture_UbaciBFCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Fakture_UbaciBFAsync(ByVal FirmaID As String, ByVal FazID As Integer, ByVal BF As String)
            Me.Fakture_UbaciBFAsync(FirmaID, FazID, BF, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts Fakture_UbaciBF in the background. Fakture_UbaciBFCompleted is the only place its
        ''' success or failure is seen.
        ''' </summary>
        Public Overloads Sub Fakture_UbaciBFAsync(ByVal FirmaID As String, ByVal FazID As Integer, ByVal BF As String, ByVal userState As Object)
            If (Me.onBeginFakture_UbaciBFDelegate Is Nothing) Then
                Me.onBeginFakture_UbaciBFDelegate = AddressOf Me.OnBeginFakture_UbaciBF
            End If
            If (Me.onEndFakture_UbaciBFDelegate Is Nothing) Then
                Me.onEndFakture_UbaciBFDelegate = AddressOf Me.OnEndFakture_UbaciBF
            End If
            If (Me.onFakture_UbaciBFCompletedDelegate Is Nothing) Then
                Me.onFakture_UbaciBFCompletedDelegate = AddressOf Me.OnFakture_UbaciBFCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginFakture_UbaciBFDelegate, New Object() {FirmaID, FazID, BF}, Me.onEndFakture_UbaciBFDelegate, Me.onFakture_UbaciBFCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' sMsg is passed ByRef to the channel, so after the call the caller's variable holds the
        ''' value the channel returns. The Integer result comes from the service.
        ''' </summary>
        Public Function FaktServis_SnimanjeNoveFakture(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal PostojeciID As Integer, ByVal VrstaSkldista As Short, ByVal bSpojiKolicine As Boolean, ByVal izNarudzbeJe As Boolean, ByRef sMsg As String) As Integer Implements LineWin.CloudRM.ICloudRM.FaktServis_SnimanjeNoveFakture
            Return MyBase.Channel.FaktServis_SnimanjeNoveFakture(FirmaID, xDS, isNew, PostojeciID, VrstaSkldista, bSpojiKolicine, izNarudzbeJe, sMsg)
        End Function
        
        ''' <summary>
        ''' sMsg is ByRef here as well. The value the caller should rely on is the one
        ''' EndFaktServis_SnimanjeNoveFakture writes through its own ByRef parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFaktServis_SnimanjeNoveFakture(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal PostojeciID As Integer, ByVal VrstaSkldista As Short, ByVal bSpojiKolicine As Boolean, ByVal izNarudzbeJe As Boolean, ByRef sMsg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginFaktServis_SnimanjeNoveFakture
            Return MyBase.Channel.BeginFaktServis_SnimanjeNoveFakture(FirmaID, xDS, isNew, PostojeciID, VrstaSkldista, bSpojiKolicine, izNarudzbeJe, sMsg, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unlike the other End methods, sMsg comes before the IAsyncResult. Callers pass a String
        ''' variable and the IAsyncResult this client's BeginFaktServis_SnimanjeNoveFakture
        ''' returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFaktServis_SnimanjeNoveFakture(ByRef sMsg As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudRM.ICloudRM.EndFaktServis_SnimanjeNoveFakture
            Return MyBase.Channel.EndFaktServis_SnimanjeNoveFakture(sMsg, result)
        End Function
    End Class
End Namespace
