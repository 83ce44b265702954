' Exposes part of a WCF client for the CloudAlati service contract, forwarding each operation to
' the channel in three styles: a blocking call, a Begin/End pair over IAsyncResult, and an
' event-based Async method. Each Async method packs its arguments into an object array, lazily
' caches three delegates for that operation, and hands them to ClientBase.InvokeAsync. The OnBegin
' delegate unpacks the array by position and calls Begin. The OnEnd delegate calls End and boxes
' the outputs. The OnCompleted delegate wraps those outputs in a typed event-args object and
' raises the operation's Completed event. The array order written in each Async method must match
' the indices read in its OnBegin method, and the order OnEnd returns is the order the
' completed-event args receive.
Namespace CloudAlati
    
    Partial Public Class CloudAlatiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati)
        Implements LineWin.CloudAlati.ICloudAlati
        
        ''' <summary>
        ''' Starts the XLS import without blocking. The four arguments travel as the positional
        ''' array {Firma, ZagID, DS, SaBrisanjem}, which the begin delegate reads back by index, so
        ''' their order here fixes what the service receives. userState comes back unchanged in the
        ''' completed event args, which lets callers tell concurrent imports apart.
        ''' </summary>
        Public Overloads Sub SS_INV_XLSImportAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SaBrisanjem As Boolean, ByVal userState As Object)
            ' Each delegate is created on the first call and reused afterwards, so repeated
            ' imports on the same client allocate no new delegate instances. The three null checks
            ' are independent, so after the first call all three fields are set.
            If (Me.onBeginSS_INV_XLSImportDelegate Is Nothing) Then
                Me.onBeginSS_INV_XLSImportDelegate = AddressOf Me.OnBeginSS_INV_XLSImport
            End If
            If (Me.onEndSS_INV_XLSImportDelegate Is Nothing) Then
                Me.onEndSS_INV_XLSImportDelegate = AddressOf Me.OnEndSS_INV_XLSImport
            End If
            If (Me.onSS_INV_XLSImportCompletedDelegate Is Nothing) Then
                Me.onSS_INV_XLSImportCompletedDelegate = AddressOf Me.OnSS_INV_XLSImportCompleted
            End If
            ' InvokeAsync calls the begin delegate now and the end delegate when the operation
            ' finishes. It posts the completed delegate through the synchronization context
            ' captured at this call, so when the call starts on a UI thread, the Completed event
            ' is raised back on that thread.
            MyBase.InvokeAsync(Me.onBeginSS_INV_XLSImportDelegate, New Object() {Firma, ZagID, DS, SaBrisanjem}, Me.onEndSS_INV_XLSImportDelegate, Me.onSS_INV_XLSImportCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns only after the service responds. sMessage is ByRef, so
        ''' whatever the channel writes to it reaches the caller's variable alongside the returned
        ''' DataSet.
        ''' </summary>
        Public Function NOKIA_Payroll(ByVal Firma As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.NOKIA_Payroll
            Return MyBase.Channel.NOKIA_Payroll(Firma, Godina, Mjesec, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the payroll request and returns at once. The attribute hides this method from
        ''' default IntelliSense listings, which steers callers toward the blocking or event-based
        ''' forms. The message produced by the service is read back through EndNOKIA_Payroll's ByRef
        ''' sMessage, not through this parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginNOKIA_Payroll(ByVal Firma As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginNOKIA_Payroll
            Return MyBase.Channel.BeginNOKIA_Payroll(Firma, Godina, Mjesec, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by BeginNOKIA_Payroll. It waits for the reply if
        ''' it has not arrived yet, rethrows any failure from the exchange, and fills sMessage
        ''' before returning the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndNOKIA_Payroll(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndNOKIA_Payroll
            Return MyBase.Channel.EndNOKIA_Payroll(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Bridges InvokeAsync's untyped argument array to the typed Begin call. For example, the
        ''' array {Firma, Godina, Mjesec, sMessage} built in NOKIA_PayrollAsync yields Firma at
        ''' index 0 and sMessage at index 3. sMessage here is a local copy, so nothing written to it
        ''' reaches the Async caller; the returned message comes through OnEndNOKIA_Payroll instead.
        ''' </summary>
        Private Function OnBeginNOKIA_Payroll(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Godina As Integer = CType(inValues(1),Integer)
            Dim Mjesec As Integer = CType(inValues(2),Integer)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginNOKIA_Payroll(Firma, Godina, Mjesec, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndNOKIA_Payroll(ByVal result As System.IAsyncResult) As Object()
            ' Gives the ByRef slot a defined starting value (Nothing for String), which End then
            ' replaces with the service's message.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndNOKIA_Payroll(sMessage, result)
            ' Output order matters: the message sits at index 0 and the DataSet at index 1 of the
            ' results that NOKIA_PayrollCompletedEventArgs receives through e.Results. Reordering
            ' them here would hand consumers the wrong values.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Runs from the posted callback, with state holding the base class's
        ''' InvokeAsyncCompletedEventArgs. It copies Results, Error, Cancelled and UserState into
        ''' the operation-specific args type so that handlers get typed access.
        ''' </summary>
        Private Sub OnNOKIA_PayrollCompleted(ByVal state As Object)
            ' Checking the event's hidden backing field first skips the cast and the event-args
            ' allocation when no handler is attached. RaiseEvent alone would also do nothing in
            ' that case.
            If (Not (Me.NOKIA_PayrollCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent NOKIA_PayrollCompleted(Me, New NOKIA_PayrollCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so handlers cannot tell apart replies to several payroll
        ''' requests started this way on the same client.
        ''' </summary>
        Public Overloads Sub NOKIA_PayrollAsync(ByVal Firma As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal sMessage As String)
            Me.NOKIA_PayrollAsync(Firma, Godina, Mjesec, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full event-based entry point. Its sMessage is ByVal, so the message the service returns
        ''' is available only from the Completed event's results, not from this variable.
        ''' </summary>
        Public Overloads Sub NOKIA_PayrollAsync(ByVal Firma As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginNOKIA_PayrollDelegate Is Nothing) Then
                Me.onBeginNOKIA_PayrollDelegate = AddressOf Me.OnBeginNOKIA_Payroll
            End If
            If (Me.onEndNOKIA_PayrollDelegate Is Nothing) Then
                Me.onEndNOKIA_PayrollDelegate = AddressOf Me.OnEndNOKIA_Payroll
            End If
            If (Me.onNOKIA_PayrollCompletedDelegate Is Nothing) Then
                Me.onNOKIA_PayrollCompletedDelegate = AddressOf Me.OnNOKIA_PayrollCompleted
            End If
            ' The argument array built here is the exact sequence OnBeginNOKIA_Payroll unpacks by
            ' index. Adding a parameter means appending it here and reading the same new index
            ' there.
            MyBase.InvokeAsync(Me.onBeginNOKIA_PayrollDelegate, New Object() {Firma, Godina, Mjesec, sMessage}, Me.onEndNOKIA_PayrollDelegate, Me.onNOKIA_PayrollCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking request that passes FirmaID and Datum straight to the channel, with no local
        ''' check of either, and returns the DataSet the service builds.
        ''' </summary>
        Public Function Servis_Avansne_Fakture_PopulateDG(ByVal FirmaID As String, ByVal Datum As Date) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.Servis_Avansne_Fakture_PopulateDG
            Return MyBase.Channel.Servis_Avansne_Fakture_PopulateDG(FirmaID, Datum)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the same request. The callback fires when the reply is ready, and
        ''' asyncState is exposed on the returned IAsyncResult for the caller's own bookkeeping.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginServis_Avansne_Fakture_PopulateDG(ByVal FirmaID As String, ByVal Datum As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginServis_Avansne_Fakture_PopulateDG
            Return MyBase.Channel.BeginServis_Avansne_Fakture_PopulateDG(FirmaID, Datum, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a request started by BeginServis_Avansne_Fakture_PopulateDG. Failures during
        ''' the exchange are thrown from this call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndServis_Avansne_Fakture_PopulateDG(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndServis_Avansne_Fakture_PopulateDG
            Return MyBase.Channel.EndServis_Avansne_Fakture_PopulateDG(result)
        End Function
        
        ''' <summary>
        ''' Datum comes from index 1 as a boxed Date. Because Date is a value type, the CType
        ''' unboxes it back to the value the Async method stored.
        ''' </summary>
        Private Function OnBeginServis_Avansne_Fakture_PopulateDG(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Datum As Date = CType(inValues(1),Date)
            Return Me.BeginServis_Avansne_Fakture_PopulateDG(FirmaID, Datum, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Only the DataSet is returned, so the results array has a single element at index 0,
        ''' unlike the payroll and journal operations, which also return sMessage.
        ''' </summary>
        Private Function OnEndServis_Avansne_Fakture_PopulateDG(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndServis_Avansne_Fakture_PopulateDG(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises the Completed event on the context captured by InvokeAsync, so handlers can
        ''' update UI controls directly when the call was started on the UI thread.
        ''' </summary>
        Private Sub OnServis_Avansne_Fakture_PopulateDGCompleted(ByVal state As Object)
            If (Not (Me.Servis_Avansne_Fakture_PopulateDGCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Servis_Avansne_Fakture_PopulateDGCompleted(Me, New Servis_Avansne_Fakture_PopulateDGCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Servis_Avansne_Fakture_PopulateDGAsync(ByVal FirmaID As String, ByVal Datum As Date)
            Me.Servis_Avansne_Fakture_PopulateDGAsync(FirmaID, Datum, Nothing)
        End Sub
        
        ''' <summary>
        ''' Launches the request without blocking. With two arguments the packed array is {FirmaID,
        ''' Datum}, matching indices 0 and 1 in OnBeginServis_Avansne_Fakture_PopulateDG.
        ''' </summary>
        Public Overloads Sub Servis_Avansne_Fakture_PopulateDGAsync(ByVal FirmaID As String, ByVal Datum As Date, ByVal userState As Object)
            If (Me.onBeginServis_Avansne_Fakture_PopulateDGDelegate Is Nothing) Then
                Me.onBeginServis_Avansne_Fakture_PopulateDGDelegate = AddressOf Me.OnBeginServis_Avansne_Fakture_PopulateDG
            End If
            If (Me.onEndServis_Avansne_Fakture_PopulateDGDelegate Is Nothing) Then
                Me.onEndServis_Avansne_Fakture_PopulateDGDelegate = AddressOf Me.OnEndServis_Avansne_Fakture_PopulateDG
            End If
            If (Me.onServis_Avansne_Fakture_PopulateDGCompletedDelegate Is Nothing) Then
                Me.onServis_Avansne_Fakture_PopulateDGCompletedDelegate = AddressOf Me.OnServis_Avansne_Fakture_PopulateDGCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginServis_Avansne_Fakture_PopulateDGDelegate, New Object() {FirmaID, Datum}, Me.onEndServis_Avansne_Fakture_PopulateDGDelegate, Me.onServis_Avansne_Fakture_PopulateDGCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns the service's String result. NizPartnera is passed through as
        ''' a single String without any parsing, and NacinPlacanja travels as a Short.
        ''' </summary>
        Public Function Servis_Avansne_Fakture_Kreiraj_FU(ByVal FirmaID As String, ByVal Datum As Date, ByVal NizPartnera As String, ByVal NacinPlacanja As Short, ByVal isFibula As Boolean) As String Implements LineWin.CloudAlati.ICloudAlati.Servis_Avansne_Fakture_Kreiraj_FU
            Return MyBase.Channel.Servis_Avansne_Fakture_Kreiraj_FU(FirmaID, Datum, NizPartnera, NacinPlacanja, isFibula)
        End Function
        
        ''' <summary>
        ''' Begin form of the same call; it carries all five inputs plus the callback and asyncState
        ''' and returns before the reply arrives.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginServis_Avansne_Fakture_Kreiraj_FU(ByVal FirmaID As String, ByVal Datum As Date, ByVal NizPartnera As String, ByVal NacinPlacanja As Short, ByVal isFibula As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginServis_Avansne_Fakture_Kreiraj_FU
            Return MyBase.Channel.BeginServis_Avansne_Fakture_Kreiraj_FU(FirmaID, Datum, NizPartnera, NacinPlacanja, isFibula, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndServis_Avansne_Fakture_Kreiraj_FU(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndServis_Avansne_Fakture_Kreiraj_FU
            Return MyBase.Channel.EndServis_Avansne_Fakture_Kreiraj_FU(result)
        End Function
        
        ''' <summary>
        ''' Five positional values with mixed types: 0 FirmaID (String), 1 Datum (Date), 2
        ''' NizPartnera (String), 3 NacinPlacanja (Short), 4 isFibula (Boolean). If FirmaID and
        ''' NizPartnera were swapped in the array, the casts would still succeed because both are
        ''' String, but the service would get the values in the wrong parameters.
        ''' </summary>
        Private Function OnBeginServis_Avansne_Fakture_Kreiraj_FU(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Datum As Date = CType(inValues(1),Date)
            Dim NizPartnera As String = CType(inValues(2),String)
            Dim NacinPlacanja As Short = CType(inValues(3),Short)
            Dim isFibula As Boolean = CType(inValues(4),Boolean)
            Return Me.BeginServis_Avansne_Fakture_Kreiraj_FU(FirmaID, Datum, NizPartnera, NacinPlacanja, isFibula, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The String result becomes the only results element, which
        ''' Servis_Avansne_Fakture_Kreiraj_FUCompletedEventArgs receives at index 0.
        ''' </summary>
        Private Function OnEndServis_Avansne_Fakture_Kreiraj_FU(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndServis_Avansne_Fakture_Kreiraj_FU(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnServis_Avansne_Fakture_Kreiraj_FUCompleted(ByVal state As Object)
            If (Not (Me.Servis_Avansne_Fakture_Kreiraj_FUCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Servis_Avansne_Fakture_Kreiraj_FUCompleted(Me, New Servis_Avansne_Fakture_Kreiraj_FUCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Servis_Avansne_Fakture_Kreiraj_FUAsync(ByVal FirmaID As String, ByVal Datum As Date, ByVal NizPartnera As String, ByVal NacinPlacanja As Short, ByVal isFibula As Boolean)
            Me.Servis_Avansne_Fakture_Kreiraj_FUAsync(FirmaID, Datum, NizPartnera, NacinPlacanja, isFibula, Nothing)
        End Sub
        
        ''' <summary>
        ''' NacinPlacanja is boxed into the object array here and unboxed in OnBegin. The
        ''' parameter's declared type keeps the boxed value a Short, which is what the CType at
        ''' index 3 expects.
        ''' </summary>
        Public Overloads Sub Servis_Avansne_Fakture_Kreiraj_FUAsync(ByVal FirmaID As String, ByVal Datum As Date, ByVal NizPartnera As String, ByVal NacinPlacanja As Short, ByVal isFibula As Boolean, ByVal userState As Object)
            If (Me.onBeginServis_Avansne_Fakture_Kreiraj_FUDelegate Is Nothing) Then
                Me.onBeginServis_Avansne_Fakture_Kreiraj_FUDelegate = AddressOf Me.OnBeginServis_Avansne_Fakture_Kreiraj_FU
            End If
            If (Me.onEndServis_Avansne_Fakture_Kreiraj_FUDelegate Is Nothing) Then
                Me.onEndServis_Avansne_Fakture_Kreiraj_FUDelegate = AddressOf Me.OnEndServis_Avansne_Fakture_Kreiraj_FU
            End If
            If (Me.onServis_Avansne_Fakture_Kreiraj_FUCompletedDelegate Is Nothing) Then
                Me.onServis_Avansne_Fakture_Kreiraj_FUCompletedDelegate = AddressOf Me.OnServis_Avansne_Fakture_Kreiraj_FUCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginServis_Avansne_Fakture_Kreiraj_FUDelegate, New Object() {FirmaID, Datum, NizPartnera, NacinPlacanja, isFibula}, Me.onEndServis_Avansne_Fakture_Kreiraj_FUDelegate, Me.onServis_Avansne_Fakture_Kreiraj_FUCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking request that forwards FirmaID, VN, NALOG and DatNalog unchanged. It shares
        ''' these first four inputs with KontrolaGKRM_RM, which adds Jezik.
        ''' </summary>
        Public Function KontrolaGKRM_GK(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DatNalog As Date) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.KontrolaGKRM_GK
            Return MyBase.Channel.KontrolaGKRM_GK(FirmaID, VN, NALOG, DatNalog)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKontrolaGKRM_GK(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DatNalog As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginKontrolaGKRM_GK
            Return MyBase.Channel.BeginKontrolaGKRM_GK(FirmaID, VN, NALOG, DatNalog, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKontrolaGKRM_GK(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndKontrolaGKRM_GK
            Return MyBase.Channel.EndKontrolaGKRM_GK(result)
        End Function
        
        ''' <summary>
        ''' VN and NALOG are adjacent String slots (indices 1 and 2). An ordering slip between
        ''' KontrolaGKRM_GKAsync and this method would raise no error but would swap the two values.
        ''' </summary>
        Private Function OnBeginKontrolaGKRM_GK(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim NALOG As String = CType(inValues(2),String)
            Dim DatNalog As Date = CType(inValues(3),Date)
            Return Me.BeginKontrolaGKRM_GK(FirmaID, VN, NALOG, DatNalog, callback, asyncState)
        End Function
        
        Private Function OnEndKontrolaGKRM_GK(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndKontrolaGKRM_GK(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' As with the other completion handlers, nothing is raised when no handler is subscribed.
        ''' A request started before handlers are attached therefore delivers its result nowhere.
        ''' </summary>
        Private Sub OnKontrolaGKRM_GKCompleted(ByVal state As Object)
            If (Not (Me.KontrolaGKRM_GKCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent KontrolaGKRM_GKCompleted(Me, New KontrolaGKRM_GKCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub KontrolaGKRM_GKAsync(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DatNalog As Date)
            Me.KontrolaGKRM_GKAsync(FirmaID, VN, NALOG, DatNalog, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate fields for this operation are separate from those of every other operation,
        ''' so each operation caches and reuses its own begin, end and completion trio.
        ''' </summary>
        Public Overloads Sub KontrolaGKRM_GKAsync(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DatNalog As Date, ByVal userState As Object)
            If (Me.onBeginKontrolaGKRM_GKDelegate Is Nothing) Then
                Me.onBeginKontrolaGKRM_GKDelegate = AddressOf Me.OnBeginKontrolaGKRM_GK
            End If
            If (Me.onEndKontrolaGKRM_GKDelegate Is Nothing) Then
                Me.onEndKontrolaGKRM_GKDelegate = AddressOf Me.OnEndKontrolaGKRM_GK
            End If
            If (Me.onKontrolaGKRM_GKCompletedDelegate Is Nothing) Then
                Me.onKontrolaGKRM_GKCompletedDelegate = AddressOf Me.OnKontrolaGKRM_GKCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginKontrolaGKRM_GKDelegate, New Object() {FirmaID, VN, NALOG, DatNalog}, Me.onEndKontrolaGKRM_GKDelegate, Me.onKontrolaGKRM_GKCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking counterpart that takes an extra Jezik string after DatNalog; the service
        ''' receives it as the fifth argument.
        ''' </summary>
        Public Function KontrolaGKRM_RM(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DatNalog As Date, ByVal Jezik As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.KontrolaGKRM_RM
            Return MyBase.Channel.KontrolaGKRM_RM(FirmaID, VN, NALOG, DatNalog, Jezik)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKontrolaGKRM_RM(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DatNalog As Date, ByVal Jezik As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginKontrolaGKRM_RM
            Return MyBase.Channel.BeginKontrolaGKRM_RM(FirmaID, VN, NALOG, DatNalog, Jezik, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKontrolaGKRM_RM(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndKontrolaGKRM_RM
            Return MyBase.Channel.EndKontrolaGKRM_RM(result)
        End Function
        
        ''' <summary>
        ''' Reads Jezik from index 4, the last slot, so KontrolaGKRM_RMAsync must place it after
        ''' DatNalog, exactly as its parameter list does.
        ''' </summary>
        Private Function OnBeginKontrolaGKRM_RM(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim NALOG As String = CType(inValues(2),String)
            Dim DatNalog As Date = CType(inValues(3),Date)
            Dim Jezik As String = CType(inValues(4),String)
            Return Me.BeginKontrolaGKRM_RM(FirmaID, VN, NALOG, DatNalog, Jezik, callback, asyncState)
        End Function
        
        Private Function OnEndKontrolaGKRM_RM(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndKontrolaGKRM_RM(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Packages e.Results (one DataSet at index 0) together with the error, the cancellation
        ''' flag and userState into KontrolaGKRM_RMCompletedEventArgs before raising the event.
        ''' </summary>
        Private Sub OnKontrolaGKRM_RMCompleted(ByVal state As Object)
            If (Not (Me.KontrolaGKRM_RMCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent KontrolaGKRM_RMCompleted(Me, New KontrolaGKRM_RMCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub KontrolaGKRM_RMAsync(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DatNalog As Date, ByVal Jezik As String)
            Me.KontrolaGKRM_RMAsync(FirmaID, VN, NALOG, DatNalog, Jezik, Nothing)
        End Sub
        
        Public Overloads Sub KontrolaGKRM_RMAsync(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DatNalog As Date, ByVal Jezik As String, ByVal userState As Object)
            If (Me.onBeginKontrolaGKRM_RMDelegate Is Nothing) Then
                Me.onBeginKontrolaGKRM_RMDelegate = AddressOf Me.OnBeginKontrolaGKRM_RM
            End If
            If (Me.onEndKontrolaGKRM_RMDelegate Is Nothing) Then
                Me.onEndKontrolaGKRM_RMDelegate = AddressOf Me.OnEndKontrolaGKRM_RM
            End If
            If (Me.onKontrolaGKRM_RMCompletedDelegate Is Nothing) Then
                Me.onKontrolaGKRM_RMCompletedDelegate = AddressOf Me.OnKontrolaGKRM_RMCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginKontrolaGKRM_RMDelegate, New Object() {FirmaID, VN, NALOG, DatNalog, Jezik}, Me.onEndKontrolaGKRM_RMDelegate, Me.onKontrolaGKRM_RMCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns a DataSet and, through ByRef sMessage, the message text the
        ''' channel writes back. The value the caller passes in sMessage is also sent to the
        ''' service.
        ''' </summary>
        Public Function CRM_Partner_Journal(ByVal FirmaID As String, ByVal Sifra As String, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.CRM_Partner_Journal
            Return MyBase.Channel.CRM_Partner_Journal(FirmaID, Sifra, Jezik, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCRM_Partner_Journal(ByVal FirmaID As String, ByVal Sifra As String, ByVal Jezik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginCRM_Partner_Journal
            Return MyBase.Channel.BeginCRM_Partner_Journal(FirmaID, Sifra, Jezik, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCRM_Partner_Journal(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndCRM_Partner_Journal
            Return MyBase.Channel.EndCRM_Partner_Journal(sMessage, result)
        End Function
        
        ''' <summary>
        ''' As in the payroll operation, sMessage at index 3 is unpacked into a local and passed
        ''' ByRef to Begin, so any change to it stays inside this method.
        ''' </summary>
        Private Function OnBeginCRM_Partner_Journal(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Sifra As String = CType(inValues(1),String)
            Dim Jezik As String = CType(inValues(2),String)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginCRM_Partner_Journal(FirmaID, Sifra, Jezik, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndCRM_Partner_Journal(ByVal result As System.IAsyncResult) As Object()
            ' The journal's message is collected here from End, not from the request array. It is
            ' placed ahead of the DataSet in the results: index 0 holds the message and index 1
            ' the DataSet.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndCRM_Partner_Journal(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnCRM_Partner_JournalCompleted(ByVal state As Object)
            If (Not (Me.CRM_Partner_JournalCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent CRM_Partner_JournalCompleted(Me, New CRM_Partner_JournalCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing for userState; sMessage is still sent as the fourth request value.
        ''' </summary>
        Public Overloads Sub CRM_Partner_JournalAsync(ByVal FirmaID As String, ByVal Sifra As String, ByVal Jezik As String, ByVal sMessage As String)
            Me.CRM_Partner_JournalAsync(FirmaID, Sifra, Jezik, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub CRM_Partner_JournalAsync(ByVal FirmaID As String, ByVal Sifra As String, ByVal Jezik As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginCRM_Partner_JournalDelegate Is Nothing) Then
                Me.onBeginCRM_Partner_JournalDelegate = AddressOf Me.OnBeginCRM_Partner_Journal
            End If
            If (Me.onEndCRM_Partner_JournalDelegate Is Nothing) Then
                Me.onEndCRM_Partner_JournalDelegate = AddressOf Me.OnEndCRM_Partner_Journal
            End If
            If (Me.onCRM_Partner_JournalCompletedDelegate Is Nothing) Then
                Me.onCRM_Partner_JournalCompletedDelegate = AddressOf Me.OnCRM_Partner_JournalCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginCRM_Partner_JournalDelegate, New Object() {FirmaID, Sifra, Jezik, sMessage}, Me.onEndCRM_Partner_JournalDelegate, Me.onCRM_Partner_JournalCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes only FirmaID, so on the event-based path the whole request is a one-element
        ''' argument array.
        ''' </summary>
        Public Function Servis_Strono_Avansne_Fakture_PopulateDG(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.Servis_Strono_Avansne_Fakture_PopulateDG
            Return MyBase.Channel.Servis_Strono_Avansne_Fakture_PopulateDG(FirmaID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginServis_Strono_Avansne_Fakture_PopulateDG(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginServis_Strono_Avansne_Fakture_PopulateDG
            Return MyBase.Channel.BeginServis_Strono_Avansne_Fakture_PopulateDG(FirmaID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndServis_Strono_Avansne_Fakture_PopulateDG(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndServis_Strono_Avansne_Fakture_PopulateDG
            Return MyBase.Channel.EndServis_Strono_Avansne_Fakture_PopulateDG(result)
        End Function
        
        ''' <summary>
        ''' With a one-element array, index 0 is the only slot read. An empty array from the Async
        ''' side would fail here with an IndexOutOfRangeException.
        ''' </summary>
        Private Function OnBeginServis_Strono_Avansne_Fakture_PopulateDG(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginServis_Strono_Avansne_Fakture_PopulateDG(FirmaID, callback, asyncState)
        End Function
        
        Private Function OnEndServis_Strono_Avansne_Fakture_PopulateDG(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndServis_Strono_Avansne_Fakture_PopulateDG(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnServis_Strono_Avansne_Fakture_PopulateDGCompleted(ByVal state As Object)
            If (Not (Me.Servis_Strono_Avansne_Fakture_PopulateDGCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Servis_Strono_Avansne_Fakture_PopulateDGCompleted(Me, New Servis_Strono_Avansne_Fakture_PopulateDGCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Servis_Strono_Avansne_Fakture_PopulateDGAsync(ByVal FirmaID As String)
            Me.Servis_Strono_Avansne_Fakture_PopulateDGAsync(FirmaID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Packs {FirmaID} and starts the request. userState travels outside the argument array, so
        ''' it never reaches the service.
        ''' </summary>
        Public Overloads Sub Servis_Strono_Avansne_Fakture_PopulateDGAsync(ByVal FirmaID As String, ByVal userState As Object)
            If (Me.onBeginServis_Strono_Avansne_Fakture_PopulateDGDelegate Is Nothing) Then
                Me.onBeginServis_Strono_Avansne_Fakture_PopulateDGDelegate = AddressOf Me.OnBeginServis_Strono_Avansne_Fakture_PopulateDG
            End If
            If (Me.onEndServis_Strono_Avansne_Fakture_PopulateDGDelegate Is Nothing) Then
                Me.onEndServis_Strono_Avansne_Fakture_PopulateDGDelegate = AddressOf Me.OnEndServis_Strono_Avansne_Fakture_PopulateDG
            End If
            If (Me.onServis_Strono_Avansne_Fakture_PopulateDGCompletedDelegate Is Nothing) Then
                Me.onServis_Strono_Avansne_Fakture_PopulateDGCompletedDelegate = AddressOf Me.OnServis_Strono_Avansne_Fakture_PopulateDGCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginServis_Strono_Avansne_Fakture_PopulateDGDelegate, New Object() {FirmaID}, Me.onEndServis_Strono_Avansne_Fakture_PopulateDGDelegate, Me.onServis_Strono_Avansne_Fakture_PopulateDGCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call: the caller's thread waits until the service returns the String result for
        ''' FirmaID, Datum and NizZagsova, which are forwarded without any local checks.
        ''' </summary>
        Public Function Servis_Storno_Avansne_Fakture_Kreiraj_FU(ByVal FirmaID As String, ByVal Datum As Date, ByVal NizZagsova As String) As String Implements LineWin.CloudAlati.ICloudAlati.Servis_Storno_Avansne_Fakture_Kreiraj_FU
            Return MyBase.Channel.Servis_Storno_Avansne_Fakture_Kreiraj_FU(FirmaID, Datum, NizZagsova)
        End Function
        
    End Class
    
End Namespace
