' Lets callers reach the same service operations several ways through a WCF ClientBase client. A
' request-object method passes a MobilniCitaciReq straight to the channel. A flattened overload
' builds that request from separate arguments and splits the ServisiResponse into an odgovor out
' value plus the returned SMessgae. There are Begin/End pairs and an event-based Async method. The
' event path runs Async, then ClientBase.InvokeAsync, then OnBegin (Object array to flattened
' Begin), OnEnd (End outputs to Object array) and OnCompleted (raises the Completed event), using
' lazily cached delegate fields. Each array's slot order must agree between the packing and
' unpacking sides.
Option Strict On
Option Explicit On

Namespace CloudRMServisi3
    
    Partial Public Class CloudRMServisi3Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3)
        Implements LineWin.CloudRMServisi3.ICloudRMServisi3
        
        ''' <summary>
        ''' Begin step of the event-based Rascjep_Transformacija call. ClientBase.InvokeAsync hands
        ''' back the array packed by Rascjep_TransformacijaAsync, so every index here must match
        ''' that packing; for example, slot 1 is Skladiste as a Short and slot 3 is the DataSet. The
        ''' typed values go to BeginRascjep_Transformacija, and its IAsyncResult is what lets the
        ''' base class call OnEndRascjep_Transformacija once the reply arrives.
        ''' </summary>
        Private Function OnBeginRascjep_Transformacija(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Skladiste As Short = CType(inValues(1),Short)
            Dim VD As Short = CType(inValues(2),Short)
            Dim xDS As System.Data.DataSet = CType(inValues(3),System.Data.DataSet)
            ' NaDan was boxed when the array was built, so CType unboxes it back to Date; the slot
            ' count is fixed at six by the packing method, so every index read here exists.
            Dim NaDan As Date = CType(inValues(4),Date)
            Dim poNCCjenovnik As Boolean = CType(inValues(5),Boolean)
            Return Me.BeginRascjep_Transformacija(FirmaID, Skladiste, VD, xDS, NaDan, poNCCjenovnik, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End step: finishes the call for this IAsyncResult and wraps the single String reply in a
        ''' one-element array, which the base class exposes to the completion step as e.Results. An
        ''' exception thrown by EndRascjep_Transformacija is captured by ClientBase and delivered as
        ''' e.Error rather than escaping to the original caller.
        ''' </summary>
        Private Function OnEndRascjep_Transformacija(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndRascjep_Transformacija(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion step, posted by ClientBase through the AsyncOperation captured when the call
        ''' started, so under a UI SynchronizationContext the event fires on that thread. The Is
        ''' Nothing test on the hidden event field means that, with no handler attached, nothing is
        ''' raised and both the result and any error are dropped.
        ''' </summary>
        Private Sub OnRascjep_TransformacijaCompleted(ByVal state As Object)
            If (Not (Me.Rascjep_TransformacijaCompletedEvent) Is Nothing) Then
                ' state here is the InvokeAsyncCompletedEventArgs that ClientBase builds from
                ' OnEnd's array; its Results, Error, Cancelled and UserState are copied unchanged
                ' into the typed event args.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Rascjep_TransformacijaCompleted(Me, New Rascjep_TransformacijaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so a handler sees e.UserState as
        ''' Nothing and cannot tell overlapping calls apart by it.
        ''' </summary>
        Public Sub Rascjep_TransformacijaAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal VD As Short, ByVal xDS As System.Data.DataSet, ByVal NaDan As Date, ByVal poNCCjenovnik As Boolean)
            Me.Rascjep_TransformacijaAsync(FirmaID, Skladiste, VD, xDS, NaDan, poNCCjenovnik, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the event-based call and returns at once; the outcome arrives only through the
        ''' Rascjep_TransformacijaCompleted event. Each of the three delegates is created on first
        ''' use and then reused by every later call on this client instance.
        ''' </summary>
        Public Sub Rascjep_TransformacijaAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal VD As Short, ByVal xDS As System.Data.DataSet, ByVal NaDan As Date, ByVal poNCCjenovnik As Boolean, ByVal userState As Object)
            If (Me.onBeginRascjep_TransformacijaDelegate Is Nothing) Then
                Me.onBeginRascjep_TransformacijaDelegate = AddressOf Me.OnBeginRascjep_Transformacija
            End If
            If (Me.onEndRascjep_TransformacijaDelegate Is Nothing) Then
                Me.onEndRascjep_TransformacijaDelegate = AddressOf Me.OnEndRascjep_Transformacija
            End If
            If (Me.onRascjep_TransformacijaCompletedDelegate Is Nothing) Then
                Me.onRascjep_TransformacijaCompletedDelegate = AddressOf Me.OnRascjep_TransformacijaCompleted
            End If
            ' The array literal fixes the slot order: FirmaID 0, Skladiste 1, VD 2, xDS 3, NaDan
            ' 4, poNCCjenovnik 5, exactly as OnBeginRascjep_Transformacija reads them. Changing
            ' the order on one side only would feed values into the wrong parameters or fail at a
            ' cast. userState travels untouched to e.UserState.
            MyBase.InvokeAsync(Me.onBeginRascjep_TransformacijaDelegate, New Object() {FirmaID, Skladiste, VD, xDS, NaDan, poNCCjenovnik}, Me.onEndRascjep_TransformacijaDelegate, Me.onRascjep_TransformacijaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides this overload from IntelliSense under default settings.
        ''' As the ICloudRMServisi3 implementation it goes straight to the WCF channel, sending the
        ''' request exactly as given and returning the whole ServisiResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Inventure_MobilniCitaci(ByVal request As LineWin.CloudRMServisi3.MobilniCitaciReq) As LineWin.CloudRMServisi3.ServisiResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.Inventure_MobilniCitaci
            Return MyBase.Channel.Inventure_MobilniCitaci(request)
        End Function
        
        ''' <summary>
        ''' Synchronous flattened form: copies each argument into a fresh MobilniCitaciReq field by
        ''' field and blocks until the service answers. It then splits the ServisiResponse so that
        ''' odgovor receives its integer and the return value is its SMessgae string.
        ''' </summary>
        Public Function Inventure_MobilniCitaci(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date, ByVal VS_VD As Short, ByVal DTStavke As System.Data.DataTable, ByVal NoviDok As Boolean, ByVal ZagID2 As Integer, ByVal SkladID2 As Integer, ByVal VS2 As Short, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim inValue As LineWin.CloudRMServisi3.MobilniCitaciReq = New LineWin.CloudRMServisi3.MobilniCitaciReq()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            inValue.Skladiste = Skladiste
            inValue.Datum_NaDan = Datum_NaDan
            inValue.VS_VD = VS_VD
            inValue.DTStavke = DTStavke
            inValue.NoviDok = NoviDok
            inValue.ZagID2 = ZagID2
            inValue.SkladID2 = SkladID2
            inValue.VS2 = VS2
            ' Casting to the interface routes the call through the Implements method above instead
            ' of the channel directly, so both synchronous overloads share one send path.
            Dim retVal As LineWin.CloudRMServisi3.ServisiResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).Inventure_MobilniCitaci(inValue)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Begin half of the asynchronous programming model for the request-object form. The
        ''' returned IAsyncResult must later be passed once to an EndInventure_MobilniCitaci
        ''' overload to finish the call and obtain its reply or fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginInventure_MobilniCitaci(ByVal request As LineWin.CloudRMServisi3.MobilniCitaciReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginInventure_MobilniCitaci
            Return MyBase.Channel.BeginInventure_MobilniCitaci(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flattened Begin: builds the same MobilniCitaciReq as the synchronous overload and starts
        ''' the call without waiting. callback runs when the reply is ready, and asyncState comes
        ''' back on the IAsyncResult. OnBeginInventure_MobilniCitaci uses this overload on the
        ''' event-based path.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginInventure_MobilniCitaci(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date, ByVal VS_VD As Short, ByVal DTStavke As System.Data.DataTable, ByVal NoviDok As Boolean, ByVal ZagID2 As Integer, ByVal SkladID2 As Integer, ByVal VS2 As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi3.MobilniCitaciReq = New LineWin.CloudRMServisi3.MobilniCitaciReq()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            inValue.Skladiste = Skladiste
            inValue.Datum_NaDan = Datum_NaDan
            inValue.VS_VD = VS_VD
            inValue.DTStavke = DTStavke
            inValue.NoviDok = NoviDok
            inValue.ZagID2 = ZagID2
            inValue.SkladID2 = SkladID2
            inValue.VS2 = VS2
            Return CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).BeginInventure_MobilniCitaci(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End for the request-object form, returning the full ServisiResponse. If the call has not
        ''' finished it blocks until it does, and a service fault or communication failure is thrown
        ''' here rather than from Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndInventure_MobilniCitaci(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi3.ServisiResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndInventure_MobilniCitaci
            Return MyBase.Channel.EndInventure_MobilniCitaci(result)
        End Function
        
        ''' <summary>
        ''' Flattened End used by OnEndInventure_MobilniCitaci. It finishes the call through the
        ''' Implements End above, then unpacks odgovor and SMessgae the same way as the synchronous
        ''' flattened overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndInventure_MobilniCitaci(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim retVal As LineWin.CloudRMServisi3.ServisiResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).EndInventure_MobilniCitaci(result)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Begin step of the event-based path: reads the ten slots packed by
        ''' Inventure_MobilniCitaciAsync back into typed locals. For example, a call with VS_VD = 3
        ''' boxes that Short at index 4; it is read back here from inValues(4) and passed on as
        ''' VS_VD.
        ''' </summary>
        Private Function OnBeginInventure_MobilniCitaci(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Skladiste As Integer = CType(inValues(2),Integer)
            Dim Datum_NaDan As Date = CType(inValues(3),Date)
            Dim VS_VD As Short = CType(inValues(4),Short)
            ' A Nothing table converts through CType as Nothing, so an absent DTStavke does not
            ' fail at this step; the request simply carries no table.
            Dim DTStavke As System.Data.DataTable = CType(inValues(5),System.Data.DataTable)
            Dim NoviDok As Boolean = CType(inValues(6),Boolean)
            Dim ZagID2 As Integer = CType(inValues(7),Integer)
            Dim SkladID2 As Integer = CType(inValues(8),Integer)
            Dim VS2 As Short = CType(inValues(9),Short)
            Return Me.BeginInventure_MobilniCitaci(FirmaID, ZagID, Skladiste, Datum_NaDan, VS_VD, DTStavke, NoviDok, ZagID2, SkladID2, VS2, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End step: odgovor starts at Integer's default, 0, from GetDefaultValueForInitialization
        ''' and is overwritten through the ByRef End overload. Worked case: if the service answers
        ''' odgovor 1 and SMessgae "OK", the array is {1, "OK"}, so e.Results(0) holds the integer
        ''' and e.Results(1) the message. That order is what
        ''' Inventure_MobilniCitaciCompletedEventArgs receives.
        ''' </summary>
        Private Function OnEndInventure_MobilniCitaci(ByVal result As System.IAsyncResult) As Object()
            Dim odgovor As Integer = Me.GetDefaultValueForInitialization(Of Integer)
            Dim retVal As String = Me.EndInventure_MobilniCitaci(result, odgovor)
            Return New Object() {odgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Completion step for Inventure: raises Inventure_MobilniCitaciCompleted only when a
        ''' handler is attached, passing on the base class's Results, Error, Cancelled and UserState
        ''' unchanged. With no handler, the outcome is discarded.
        ''' </summary>
        Private Sub OnInventure_MobilniCitaciCompleted(ByVal state As Object)
            If (Not (Me.Inventure_MobilniCitaciCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Inventure_MobilniCitaciCompleted(Me, New Inventure_MobilniCitaciCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; forwards Nothing, so e.UserState is Nothing in the handler.
        ''' </summary>
        Public Sub Inventure_MobilniCitaciAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date, ByVal VS_VD As Short, ByVal DTStavke As System.Data.DataTable, ByVal NoviDok As Boolean, ByVal ZagID2 As Integer, ByVal SkladID2 As Integer, ByVal VS2 As Short)
            Me.Inventure_MobilniCitaciAsync(FirmaID, ZagID, Skladiste, Datum_NaDan, VS_VD, DTStavke, NoviDok, ZagID2, SkladID2, VS2, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the event-based Inventure_MobilniCitaci call and returns immediately. The
        ''' delegate fields are filled on the first call and reused afterwards. The ten-element
        ''' array below must keep the order that OnBeginInventure_MobilniCitaci reads: FirmaID,
        ''' ZagID, Skladiste, Datum_NaDan, VS_VD, DTStavke, NoviDok, ZagID2, SkladID2, VS2.
        ''' </summary>
        Public Sub Inventure_MobilniCitaciAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date, ByVal VS_VD As Short, ByVal DTStavke As System.Data.DataTable, ByVal NoviDok As Boolean, ByVal ZagID2 As Integer, ByVal SkladID2 As Integer, ByVal VS2 As Short, ByVal userState As Object)
            If (Me.onBeginInventure_MobilniCitaciDelegate Is Nothing) Then
                Me.onBeginInventure_MobilniCitaciDelegate = AddressOf Me.OnBeginInventure_MobilniCitaci
            End If
            If (Me.onEndInventure_MobilniCitaciDelegate Is Nothing) Then
                Me.onEndInventure_MobilniCitaciDelegate = AddressOf Me.OnEndInventure_MobilniCitaci
            End If
            If (Me.onInventure_MobilniCitaciCompletedDelegate Is Nothing) Then
                Me.onInventure_MobilniCitaciCompletedDelegate = AddressOf Me.OnInventure_MobilniCitaciCompleted
            End If
            ' Integer, Short, Date and Boolean arguments are boxed into the Object array here;
            ' OnBeginInventure_MobilniCitaci converts each back with CType to its declared type
            ' before the request is built.
            MyBase.InvokeAsync(Me.onBeginInventure_MobilniCitaciDelegate, New Object() {FirmaID, ZagID, Skladiste, Datum_NaDan, VS_VD, DTStavke, NoviDok, ZagID2, SkladID2, VS2}, Me.onEndInventure_MobilniCitaciDelegate, Me.onInventure_MobilniCitaciCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Kalkulacije_MobilniCitaci mirrors the Inventure operation step for step with the same
        ''' MobilniCitaciReq and ServisiResponse types; only the contract method called on the
        ''' channel differs. This Implements method sends the request as supplied.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Kalkulacije_MobilniCitaci(ByVal request As LineWin.CloudRMServisi3.MobilniCitaciReq) As LineWin.CloudRMServisi3.ServisiResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.Kalkulacije_MobilniCitaci
            Return MyBase.Channel.Kalkulacije_MobilniCitaci(request)
        End Function
        
        ''' <summary>
        ''' Flattened synchronous Kalkulacije call: the same ten fields are copied into a new
        ''' request. The reply is split into the odgovor out value and the returned SMessgae.
        ''' </summary>
        Public Function Kalkulacije_MobilniCitaci(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date, ByVal VS_VD As Short, ByVal DTStavke As System.Data.DataTable, ByVal NoviDok As Boolean, ByVal ZagID2 As Integer, ByVal SkladID2 As Integer, ByVal VS2 As Short, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim inValue As LineWin.CloudRMServisi3.MobilniCitaciReq = New LineWin.CloudRMServisi3.MobilniCitaciReq()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            inValue.Skladiste = Skladiste
            inValue.Datum_NaDan = Datum_NaDan
            inValue.VS_VD = VS_VD
            inValue.DTStavke = DTStavke
            inValue.NoviDok = NoviDok
            inValue.ZagID2 = ZagID2
            inValue.SkladID2 = SkladID2
            inValue.VS2 = VS2
            ' The interface cast reaches the channel through the Implements overload above, so a
            ' change to how Kalkulacije requests are sent is made in one place.
            Dim retVal As LineWin.CloudRMServisi3.ServisiResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).Kalkulacije_MobilniCitaci(inValue)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' APM Begin for Kalkulacije; each IAsyncResult it returns is to be completed by exactly
        ''' one EndKalkulacije_MobilniCitaci call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKalkulacije_MobilniCitaci(ByVal request As LineWin.CloudRMServisi3.MobilniCitaciReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginKalkulacije_MobilniCitaci
            Return MyBase.Channel.BeginKalkulacije_MobilniCitaci(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flattened Begin, also the target of OnBeginKalkulacije_MobilniCitaci. It returns as soon
        ''' as the send has started, leaving the reply to the End overloads.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKalkulacije_MobilniCitaci(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date, ByVal VS_VD As Short, ByVal DTStavke As System.Data.DataTable, ByVal NoviDok As Boolean, ByVal ZagID2 As Integer, ByVal SkladID2 As Integer, ByVal VS2 As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi3.MobilniCitaciReq = New LineWin.CloudRMServisi3.MobilniCitaciReq()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            inValue.Skladiste = Skladiste
            inValue.Datum_NaDan = Datum_NaDan
            inValue.VS_VD = VS_VD
            inValue.DTStavke = DTStavke
            inValue.NoviDok = NoviDok
            inValue.ZagID2 = ZagID2
            inValue.SkladID2 = SkladID2
            inValue.VS2 = VS2
            Return CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).BeginKalkulacije_MobilniCitaci(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the whole ServisiResponse, waiting if the call is still running, and throws
        ''' whatever fault the call produced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKalkulacije_MobilniCitaci(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi3.ServisiResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndKalkulacije_MobilniCitaci
            Return MyBase.Channel.EndKalkulacije_MobilniCitaci(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the response like the synchronous overload; OnEndKalkulacije_MobilniCitaci
        ''' relies on it to fill its result array.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKalkulacije_MobilniCitaci(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim retVal As LineWin.CloudRMServisi3.ServisiResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).EndKalkulacije_MobilniCitaci(result)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Reads back the Kalkulacije_MobilniCitaciAsync array by fixed index. Here index 2 holds
        ''' Skladiste as an Integer, unlike Rascjep_Transformacija, whose slot 1 carries it as a
        ''' Short.
        ''' </summary>
        Private Function OnBeginKalkulacije_MobilniCitaci(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Skladiste As Integer = CType(inValues(2),Integer)
            Dim Datum_NaDan As Date = CType(inValues(3),Date)
            Dim VS_VD As Short = CType(inValues(4),Short)
            Dim DTStavke As System.Data.DataTable = CType(inValues(5),System.Data.DataTable)
            Dim NoviDok As Boolean = CType(inValues(6),Boolean)
            Dim ZagID2 As Integer = CType(inValues(7),Integer)
            Dim SkladID2 As Integer = CType(inValues(8),Integer)
            Dim VS2 As Short = CType(inValues(9),Short)
            Return Me.BeginKalkulacije_MobilniCitaci(FirmaID, ZagID, Skladiste, Datum_NaDan, VS_VD, DTStavke, NoviDok, ZagID2, SkladID2, VS2, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the Kalkulacije Results array in the order {odgovor, message}. odgovor is 0 until
        ''' the End overload assigns the service's value, and an End exception leaves this array
        ''' unbuilt and reaches the handler as e.Error.
        ''' </summary>
        Private Function OnEndKalkulacije_MobilniCitaci(ByVal result As System.IAsyncResult) As Object()
            Dim odgovor As Integer = Me.GetDefaultValueForInitialization(Of Integer)
            Dim retVal As String = Me.EndKalkulacije_MobilniCitaci(result, odgovor)
            Return New Object() {odgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Kalkulacije_MobilniCitaciCompleted with the base class's outcome, or does nothing
        ''' when no handler is subscribed.
        ''' </summary>
        Private Sub OnKalkulacije_MobilniCitaciCompleted(ByVal state As Object)
            If (Not (Me.Kalkulacije_MobilniCitaciCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Kalkulacije_MobilniCitaciCompleted(Me, New Kalkulacije_MobilniCitaciCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Sub Kalkulacije_MobilniCitaciAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date, ByVal VS_VD As Short, ByVal DTStavke As System.Data.DataTable, ByVal NoviDok As Boolean, ByVal ZagID2 As Integer, ByVal SkladID2 As Integer, ByVal VS2 As Short)
            Me.Kalkulacije_MobilniCitaciAsync(FirmaID, ZagID, Skladiste, Datum_NaDan, VS_VD, DTStavke, NoviDok, ZagID2, SkladID2, VS2, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three Kalkulacije delegates on this instance on first use. It then hands the
        ''' packed arguments to ClientBase.InvokeAsync, which drives OnBegin, OnEnd and OnCompleted
        ''' in that order.
        ''' </summary>
        Public Sub Kalkulacije_MobilniCitaciAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date, ByVal VS_VD As Short, ByVal DTStavke As System.Data.DataTable, ByVal NoviDok As Boolean, ByVal ZagID2 As Integer, ByVal SkladID2 As Integer, ByVal VS2 As Short, ByVal userState As Object)
            If (Me.onBeginKalkulacije_MobilniCitaciDelegate Is Nothing) Then
                Me.onBeginKalkulacije_MobilniCitaciDelegate = AddressOf Me.OnBeginKalkulacije_MobilniCitaci
            End If
            If (Me.onEndKalkulacije_MobilniCitaciDelegate Is Nothing) Then
                Me.onEndKalkulacije_MobilniCitaciDelegate = AddressOf Me.OnEndKalkulacije_MobilniCitaci
            End If
            If (Me.onKalkulacije_MobilniCitaciCompletedDelegate Is Nothing) Then
                Me.onKalkulacije_MobilniCitaciCompletedDelegate = AddressOf Me.OnKalkulacije_MobilniCitaciCompleted
            End If
            ' Slot order here and in OnBeginKalkulacije_MobilniCitaci must stay identical; index 5
            ' is the DataTable and index 9 is VS2.
            MyBase.InvokeAsync(Me.onBeginKalkulacije_MobilniCitaciDelegate, New Object() {FirmaID, ZagID, Skladiste, Datum_NaDan, VS_VD, DTStavke, NoviDok, ZagID2, SkladID2, VS2}, Me.onEndKalkulacije_MobilniCitaciDelegate, Me.onKalkulacije_MobilniCitaciCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request-object form of Fakture_MobilniCitaci, with the same shapes as the other
        ''' MobilniCitaci operations. It forwards to the channel without altering the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Fakture_MobilniCitaci(ByVal request As LineWin.CloudRMServisi3.MobilniCitaciReq) As LineWin.CloudRMServisi3.ServisiResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.Fakture_MobilniCitaci
            Return MyBase.Channel.Fakture_MobilniCitaci(request)
        End Function
        
        ''' <summary>
        ''' Flattened synchronous Fakture call: it blocks until the reply, then sets odgovor and
        ''' returns SMessgae.
        ''' </summary>
        Public Function Fakture_MobilniCitaci(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date, ByVal VS_VD As Short, ByVal DTStavke As System.Data.DataTable, ByVal NoviDok As Boolean, ByVal ZagID2 As Integer, ByVal SkladID2 As Integer, ByVal VS2 As Short, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim inValue As LineWin.CloudRMServisi3.MobilniCitaciReq = New LineWin.CloudRMServisi3.MobilniCitaciReq()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            inValue.Skladiste = Skladiste
            inValue.Datum_NaDan = Datum_NaDan
            inValue.VS_VD = VS_VD
            inValue.DTStavke = DTStavke
            inValue.NoviDok = NoviDok
            inValue.ZagID2 = ZagID2
            inValue.SkladID2 = SkladID2
            inValue.VS2 = VS2
            ' Goes through the Implements overload so that the flattened and request-object forms
            ' send identically.
            Dim retVal As LineWin.CloudRMServisi3.ServisiResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).Fakture_MobilniCitaci(inValue)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' APM Begin for Fakture; the caller owns the IAsyncResult and must pass it to an
        ''' EndFakture_MobilniCitaci overload to collect the result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakture_MobilniCitaci(ByVal request As LineWin.CloudRMServisi3.MobilniCitaciReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginFakture_MobilniCitaci
            Return MyBase.Channel.BeginFakture_MobilniCitaci(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flattened Begin for Fakture, used by OnBeginFakture_MobilniCitaci. It builds the request
        ''' exactly as the synchronous overload does.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakture_MobilniCitaci(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date, ByVal VS_VD As Short, ByVal DTStavke As System.Data.DataTable, ByVal NoviDok As Boolean, ByVal ZagID2 As Integer, ByVal SkladID2 As Integer, ByVal VS2 As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi3.MobilniCitaciReq = New LineWin.CloudRMServisi3.MobilniCitaciReq()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            inValue.Skladiste = Skladiste
            inValue.Datum_NaDan = Datum_NaDan
            inValue.VS_VD = VS_VD
            inValue.DTStavke = DTStavke
            inValue.NoviDok = NoviDok
            inValue.ZagID2 = ZagID2
            inValue.SkladID2 = SkladID2
            inValue.VS2 = VS2
            Return CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).BeginFakture_MobilniCitaci(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a Fakture call and returns the raw ServisiResponse, blocking if it is still
        ''' running and rethrowing its fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFakture_MobilniCitaci(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi3.ServisiResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndFakture_MobilniCitaci
            Return MyBase.Channel.EndFakture_MobilniCitaci(result)
        End Function
        
        ''' <summary>
        ''' Splits the Fakture response into odgovor and the SMessgae return value for
        ''' OnEndFakture_MobilniCitaci and direct APM callers.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFakture_MobilniCitaci(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim retVal As LineWin.CloudRMServisi3.ServisiResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).EndFakture_MobilniCitaci(result)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Unpacks the ten Fakture slots in the same order Fakture_MobilniCitaciAsync packed them
        ''' and starts the call through the flattened Begin.
        ''' </summary>
        Private Function OnBeginFakture_MobilniCitaci(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Skladiste As Integer = CType(inValues(2),Integer)
            Dim Datum_NaDan As Date = CType(inValues(3),Date)
            Dim VS_VD As Short = CType(inValues(4),Short)
            Dim DTStavke As System.Data.DataTable = CType(inValues(5),System.Data.DataTable)
            Dim NoviDok As Boolean = CType(inValues(6),Boolean)
            Dim ZagID2 As Integer = CType(inValues(7),Integer)
            Dim SkladID2 As Integer = CType(inValues(8),Integer)
            Dim VS2 As Short = CType(inValues(9),Short)
            Return Me.BeginFakture_MobilniCitaci(FirmaID, ZagID, Skladiste, Datum_NaDan, VS_VD, DTStavke, NoviDok, ZagID2, SkladID2, VS2, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Produces {odgovor, message} for the Fakture completion event. odgovor begins at 0 and
        ''' takes the service's value from the ByRef End call.
        ''' </summary>
        Private Function OnEndFakture_MobilniCitaci(ByVal result As System.IAsyncResult) As Object()
            Dim odgovor As Integer = Me.GetDefaultValueForInitialization(Of Integer)
            Dim retVal As String = Me.EndFakture_MobilniCitaci(result, odgovor)
            Return New Object() {odgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Fakture_MobilniCitaciCompleted only when a handler exists, copying the base
        ''' class's Results, Error, Cancelled and UserState.
        ''' </summary>
        Private Sub OnFakture_MobilniCitaciCompleted(ByVal state As Object)
            If (Not (Me.Fakture_MobilniCitaciCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fakture_MobilniCitaciCompleted(Me, New Fakture_MobilniCitaciCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Sub Fakture_MobilniCitaciAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date, ByVal VS_VD As Short, ByVal DTStavke As System.Data.DataTable, ByVal NoviDok As Boolean, ByVal ZagID2 As Integer, ByVal SkladID2 As Integer, ByVal VS2 As Short)
            Me.Fakture_MobilniCitaciAsync(FirmaID, ZagID, Skladiste, Datum_NaDan, VS_VD, DTStavke, NoviDok, ZagID2, SkladID2, VS2, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates each Fakture delegate once per client instance, then starts the event-based call
        ''' and returns without waiting.
        ''' </summary>
        Public Sub Fakture_MobilniCitaciAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date, ByVal VS_VD As Short, ByVal DTStavke As System.Data.DataTable, ByVal NoviDok As Boolean, ByVal ZagID2 As Integer, ByVal SkladID2 As Integer, ByVal VS2 As Short, ByVal userState As Object)
            If (Me.onBeginFakture_MobilniCitaciDelegate Is Nothing) Then
                Me.onBeginFakture_MobilniCitaciDelegate = AddressOf Me.OnBeginFakture_MobilniCitaci
            End If
            If (Me.onEndFakture_MobilniCitaciDelegate Is Nothing) Then
                Me.onEndFakture_MobilniCitaciDelegate = AddressOf Me.OnEndFakture_MobilniCitaci
            End If
            If (Me.onFakture_MobilniCitaciCompletedDelegate Is Nothing) Then
                Me.onFakture_MobilniCitaciCompletedDelegate = AddressOf Me.OnFakture_MobilniCitaciCompleted
            End If
            ' Array order matches OnBeginFakture_MobilniCitaci; userState is returned to the
            ' handler as e.UserState.
            MyBase.InvokeAsync(Me.onBeginFakture_MobilniCitaciDelegate, New Object() {FirmaID, ZagID, Skladiste, Datum_NaDan, VS_VD, DTStavke, NoviDok, ZagID2, SkladID2, VS2}, Me.onEndFakture_MobilniCitaciDelegate, Me.onFakture_MobilniCitaciCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request-object form of Prijenosnice_MobilniCitaci, sent to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Prijenosnice_MobilniCitaci(ByVal request As LineWin.CloudRMServisi3.MobilniCitaciReq) As LineWin.CloudRMServisi3.ServisiResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.Prijenosnice_MobilniCitaci
            Return MyBase.Channel.Prijenosnice_MobilniCitaci(request)
        End Function
        
        ''' <summary>
        ''' Flattened synchronous Prijenosnice call: it builds the MobilniCitaciReq from the ten
        ''' arguments, waits for the reply, and returns SMessgae with odgovor set from the response.
        ''' </summary>
        Public Function Prijenosnice_MobilniCitaci(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date, ByVal VS_VD As Short, ByVal DTStavke As System.Data.DataTable, ByVal NoviDok As Boolean, ByVal ZagID2 As Integer, ByVal SkladID2 As Integer, ByVal VS2 As Short, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim inValue As LineWin.CloudRMServisi3.MobilniCitaciReq = New LineWin.CloudRMServisi3.MobilniCitaciReq()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            inValue.Skladiste = Skladiste
            inValue.Datum_NaDan = Datum_NaDan
            inValue.VS_VD = VS_VD
            inValue.DTStavke = DTStavke
            inValue.NoviDok = NoviDok
            inValue.ZagID2 = ZagID2
            inValue.SkladID2 = SkladID2
            inValue.VS2 = VS2
            ' Uses the interface cast so the call passes through the Implements overload above.
            Dim retVal As LineWin.CloudRMServisi3.ServisiResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).Prijenosnice_MobilniCitaci(inValue)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' APM Begin for Prijenosnice; finish each call with one EndPrijenosnice_MobilniCitaci
        ''' call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrijenosnice_MobilniCitaci(ByVal request As LineWin.CloudRMServisi3.MobilniCitaciReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginPrijenosnice_MobilniCitaci
            Return MyBase.Channel.BeginPrijenosnice_MobilniCitaci(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flattened Begin for Prijenosnice, also the target of OnBeginPrijenosnice_MobilniCitaci.
        ''' It starts the send and returns its IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrijenosnice_MobilniCitaci(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date, ByVal VS_VD As Short, ByVal DTStavke As System.Data.DataTable, ByVal NoviDok As Boolean, ByVal ZagID2 As Integer, ByVal SkladID2 As Integer, ByVal VS2 As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi3.MobilniCitaciReq = New LineWin.CloudRMServisi3.MobilniCitaciReq()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            inValue.Skladiste = Skladiste
            inValue.Datum_NaDan = Datum_NaDan
            inValue.VS_VD = VS_VD
            inValue.DTStavke = DTStavke
            inValue.NoviDok = NoviDok
            inValue.ZagID2 = ZagID2
            inValue.SkladID2 = SkladID2
            inValue.VS2 = VS2
            Return CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).BeginPrijenosnice_MobilniCitaci(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a Prijenosnice call, returning the whole ServisiResponse and throwing any fault
        ''' from the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrijenosnice_MobilniCitaci(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi3.ServisiResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndPrijenosnice_MobilniCitaci
            Return MyBase.Channel.EndPrijenosnice_MobilniCitaci(result)
        End Function
        
        ''' <summary>
        ''' Unpacks odgovor and SMessgae from the Prijenosnice response, matching the synchronous
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrijenosnice_MobilniCitaci(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim retVal As LineWin.CloudRMServisi3.ServisiResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).EndPrijenosnice_MobilniCitaci(result)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Reads the ten Prijenosnice slots by fixed index, from FirmaID at 0 to VS2 at 9, and
        ''' passes them to the flattened Begin.
        ''' </summary>
        Private Function OnBeginPrijenosnice_MobilniCitaci(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Skladiste As Integer = CType(inValues(2),Integer)
            Dim Datum_NaDan As Date = CType(inValues(3),Date)
            Dim VS_VD As Short = CType(inValues(4),Short)
            Dim DTStavke As System.Data.DataTable = CType(inValues(5),System.Data.DataTable)
            Dim NoviDok As Boolean = CType(inValues(6),Boolean)
            Dim ZagID2 As Integer = CType(inValues(7),Integer)
            Dim SkladID2 As Integer = CType(inValues(8),Integer)
            Dim VS2 As Short = CType(inValues(9),Short)
            Return Me.BeginPrijenosnice_MobilniCitaci(FirmaID, ZagID, Skladiste, Datum_NaDan, VS_VD, DTStavke, NoviDok, ZagID2, SkladID2, VS2, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End step for Prijenosnice, with the same {odgovor, message} layout as the other
        ''' MobilniCitaci operations. odgovor is 0 before the End overload assigns it.
        ''' </summary>
        Private Function OnEndPrijenosnice_MobilniCitaci(ByVal result As System.IAsyncResult) As Object()
            Dim odgovor As Integer = Me.GetDefaultValueForInitialization(Of Integer)
            Dim retVal As String = Me.EndPrijenosnice_MobilniCitaci(result, odgovor)
            Return New Object() {odgovor, retVal}
        End Function
        
    End Class
    
End Namespace
