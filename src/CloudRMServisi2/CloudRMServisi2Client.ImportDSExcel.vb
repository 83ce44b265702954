' Client-side methods for several remote operations of the ICloudRMServisi2 contract. Four of
' these operations send a DataSet together with a FirmaID string, a header ID and Short codes, and
' two others send only header-level values. Each operation is reachable in up to three ways: a
' blocking call, a Begin/End pair that forwards to MyBase.Channel, and an event-based Async method
' built on ClientBase.InvokeAsync. On the event path, the Async method packs its arguments into an
' Object array. InvokeAsync then passes that array to a private OnBegin method, which unpacks it
' by index and calls Begin; an OnEnd method wraps End's string reply in an array; and an
' OnCompleted method raises the matching Completed event. The three delegates for each operation
' are created on first use and kept in instance fields that all later calls share.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Security.Permissions
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace CloudRMServisi2
    
    Partial Public Class CloudRMServisi2Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2)
        Implements LineWin.CloudRMServisi2.ICloudRMServisi2
        
        ''' <summary>
        ''' Starts the remote call on the channel and returns without waiting for the reply. The
        ''' returned IAsyncResult must later go to EndFakture_ImportDS_Excel_Simple on this same
        ''' client to collect the string reply; the channel invokes callback when the reply or a
        ''' fault arrives. The EditorBrowsable Advanced attribute only hides the Begin/End pair from
        ''' IntelliSense and has no effect at run time.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakture_ImportDS_Excel_Simple(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginFakture_ImportDS_Excel_Simple
            ' callback and asyncState pass through unchanged, so asyncState can be read back from
            ' the returned IAsyncResult's AsyncState.
            Return MyBase.Channel.BeginFakture_ImportDS_Excel_Simple(FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the reply belonging to result if it has not arrived yet. Any communication or
        ''' service fault is thrown from this call, not from Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFakture_ImportDS_Excel_Simple(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndFakture_ImportDS_Excel_Simple
            Return MyBase.Channel.EndFakture_ImportDS_Excel_Simple(result)
        End Function
        
        ''' <summary>
        ''' Invoked by InvokeAsync with the array built in Fakture_ImportDS_Excel_SimpleAsync. For
        ''' the call Fakture_ImportDS_Excel_SimpleAsync("F1", 5, ds, 1, 2, 3, 4), index 0 gives
        ''' FirmaID "F1", index 1 gives uZagID 5, index 2 gives the DataSet, and indexes 3 to 6 give
        ''' SkladID 1, VS 2, myGNC 3 and myGZ 4.
        ''' </summary>
        Private Function OnBeginFakture_ImportDS_Excel_Simple(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim uZagID As Integer = CType(inValues(1),Integer)
            Dim DS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            ' Indexes 3 to 6 were boxed from Short parameters, so converting them back to Short
            ' cannot go out of range.
            Dim SkladID As Short = CType(inValues(3),Short)
            Dim VS As Short = CType(inValues(4),Short)
            Dim myGNC As Short = CType(inValues(5),Short)
            Dim myGZ As Short = CType(inValues(6),Short)
            ' The callback passed on here is the one InvokeAsync supplies. When the reply arrives,
            ' it leads to OnEndFakture_ImportDS_Excel_Simple.
            Return Me.BeginFakture_ImportDS_Excel_Simple(FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' InvokeAsync expects the results as an Object array, so the single string reply is
        ''' wrapped in a one-element array that arrives as e.Results. If End throws, InvokeAsync
        ''' puts the exception into the completed args' Error instead.
        ''' </summary>
        Private Function OnEndFakture_ImportDS_Excel_Simple(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndFakture_ImportDS_Excel_Simple(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs through the synchronization context that InvokeAsync captured when the call
        ''' started, so a call made from a UI thread reports back on that thread. state is the
        ''' InvokeAsyncCompletedEventArgs that InvokeAsync built.
        ''' </summary>
        Private Sub OnFakture_ImportDS_Excel_SimpleCompleted(ByVal state As Object)
            ' The event's hidden backing field is Nothing while no handler is attached. In that
            ' case nothing is cast or allocated and the reply is dropped.
            If (Not (Me.Fakture_ImportDS_Excel_SimpleCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed unchanged into the typed
                ' event args, so handlers should check Error before reading the result.
                RaiseEvent Fakture_ImportDS_Excel_SimpleCompleted(Me, New Fakture_ImportDS_Excel_SimpleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so handlers cannot use UserState to tell apart overlapping
        ''' calls started through this overload.
        ''' </summary>
        Public Overloads Sub Fakture_ImportDS_Excel_SimpleAsync(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short)
            Me.Fakture_ImportDS_Excel_SimpleAsync(FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns immediately; the outcome is delivered only through the
        ''' Fakture_ImportDS_Excel_SimpleCompleted event.
        ''' </summary>
        Public Overloads Sub Fakture_ImportDS_Excel_SimpleAsync(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal userState As Object)
            ' Each delegate is built once and kept in its field, so later calls on this client
            ' reuse the same instances.
            If (Me.onBeginFakture_ImportDS_Excel_SimpleDelegate Is Nothing) Then
                Me.onBeginFakture_ImportDS_Excel_SimpleDelegate = AddressOf Me.OnBeginFakture_ImportDS_Excel_Simple
            End If
            If (Me.onEndFakture_ImportDS_Excel_SimpleDelegate Is Nothing) Then
                Me.onEndFakture_ImportDS_Excel_SimpleDelegate = AddressOf Me.OnEndFakture_ImportDS_Excel_Simple
            End If
            If (Me.onFakture_ImportDS_Excel_SimpleCompletedDelegate Is Nothing) Then
                Me.onFakture_ImportDS_Excel_SimpleCompletedDelegate = AddressOf Me.OnFakture_ImportDS_Excel_SimpleCompleted
            End If
            ' This array order is what OnBeginFakture_ImportDS_Excel_Simple reads: FirmaID,
            ' uZagID, DS, SkladID, VS, myGNC, myGZ at indexes 0 to 6. userState is not read
            ' anywhere in between and comes back as e.UserState.
            MyBase.InvokeAsync(Me.onBeginFakture_ImportDS_Excel_SimpleDelegate, New Object() {FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ}, Me.onEndFakture_ImportDS_Excel_SimpleDelegate, Me.onFakture_ImportDS_Excel_SimpleCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks the calling thread until the service replies and returns the string reply
        ''' directly. Faults are thrown from this call.
        ''' </summary>
        Public Function Kalkulacije_ImportDS_Excel_JalteVex(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short) As String Implements LineWin.CloudRMServisi2.ICloudRMServisi2.Kalkulacije_ImportDS_Excel_JalteVex
            Return MyBase.Channel.Kalkulacije_ImportDS_Excel_JalteVex(FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ)
        End Function
        
        ''' <summary>
        ''' Same contract as the synchronous call. The string reply is returned only by
        ''' EndKalkulacije_ImportDS_Excel_JalteVex.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKalkulacije_ImportDS_Excel_JalteVex(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginKalkulacije_ImportDS_Excel_JalteVex
            ' callback fires when the channel has the reply;
            ' EndKalkulacije_ImportDS_Excel_JalteVex must still be called with the returned
            ' IAsyncResult to get the string or the fault.
            Return MyBase.Channel.BeginKalkulacije_ImportDS_Excel_JalteVex(FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKalkulacije_ImportDS_Excel_JalteVex(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndKalkulacije_ImportDS_Excel_JalteVex
            ' result must come from BeginKalkulacije_ImportDS_Excel_JalteVex on this same client.
            ' Any fault of the remote call is thrown here.
            Return MyBase.Channel.EndKalkulacije_ImportDS_Excel_JalteVex(result)
        End Function
        
        ''' <summary>
        ''' Indexes 0 to 6 mirror the array built in Kalkulacije_ImportDS_Excel_JalteVexAsync. The
        ''' parameter list matches the invoice import, but the two arrays are kept separately.
        ''' </summary>
        Private Function OnBeginKalkulacije_ImportDS_Excel_JalteVex(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim uZagID As Integer = CType(inValues(1),Integer)
            Dim DS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Dim SkladID As Short = CType(inValues(3),Short)
            Dim VS As Short = CType(inValues(4),Short)
            Dim myGNC As Short = CType(inValues(5),Short)
            Dim myGZ As Short = CType(inValues(6),Short)
            ' Called only through InvokeAsync, whose callback later leads to
            ' OnEndKalkulacije_ImportDS_Excel_JalteVex once the reply is in.
            Return Me.BeginKalkulacije_ImportDS_Excel_JalteVex(FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ, callback, asyncState)
        End Function
        
        Private Function OnEndKalkulacije_ImportDS_Excel_JalteVex(ByVal result As System.IAsyncResult) As Object()
            ' Wraps the string reply in a one-element array, the form InvokeAsync passes on as
            ' e.Results.
            Dim retVal As String = Me.EndKalkulacije_ImportDS_Excel_JalteVex(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnKalkulacije_ImportDS_Excel_JalteVexCompleted(ByVal state As Object)
            ' With no handler attached, the backing field is Nothing and the reply is discarded
            ' without building event args.
            If (Not (Me.Kalkulacije_ImportDS_Excel_JalteVexCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                ' The typed args receive the result array, the error, the cancelled flag and the
                ' caller's userState unchanged.
                RaiseEvent Kalkulacije_ImportDS_Excel_JalteVexCompleted(Me, New Kalkulacije_ImportDS_Excel_JalteVexCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so overlapping calls made through this overload cannot be
        ''' told apart in the handler.
        ''' </summary>
        Public Overloads Sub Kalkulacije_ImportDS_Excel_JalteVexAsync(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short)
            Me.Kalkulacije_ImportDS_Excel_JalteVexAsync(FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ, Nothing)
        End Sub
        
        ''' <summary>
        ''' Delegates are cached on first use. The arguments below must keep the order expected by
        ''' OnBeginKalkulacije_ImportDS_Excel_JalteVex.
        ''' </summary>
        Public Overloads Sub Kalkulacije_ImportDS_Excel_JalteVexAsync(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal userState As Object)
            If (Me.onBeginKalkulacije_ImportDS_Excel_JalteVexDelegate Is Nothing) Then
                Me.onBeginKalkulacije_ImportDS_Excel_JalteVexDelegate = AddressOf Me.OnBeginKalkulacije_ImportDS_Excel_JalteVex
            End If
            If (Me.onEndKalkulacije_ImportDS_Excel_JalteVexDelegate Is Nothing) Then
                Me.onEndKalkulacije_ImportDS_Excel_JalteVexDelegate = AddressOf Me.OnEndKalkulacije_ImportDS_Excel_JalteVex
            End If
            If (Me.onKalkulacije_ImportDS_Excel_JalteVexCompletedDelegate Is Nothing) Then
                Me.onKalkulacije_ImportDS_Excel_JalteVexCompletedDelegate = AddressOf Me.OnKalkulacije_ImportDS_Excel_JalteVexCompleted
            End If
            ' The completed delegate runs on the synchronization context that is current at this
            ' point. userState is passed along unread and comes back as e.UserState.
            MyBase.InvokeAsync(Me.onBeginKalkulacije_ImportDS_Excel_JalteVexDelegate, New Object() {FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ}, Me.onEndKalkulacije_ImportDS_Excel_JalteVexDelegate, Me.onKalkulacije_ImportDS_Excel_JalteVexCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same shape as the other imports plus DATDOK and Valuta, sent after myGZ. The call blocks
        ''' until the string reply arrives.
        ''' </summary>
        Public Function NarudzbeDobavljaca_ImportDS_Excel_Simple(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal DATDOK As Date, ByVal Valuta As String) As String Implements LineWin.CloudRMServisi2.ICloudRMServisi2.NarudzbeDobavljaca_ImportDS_Excel_Simple
            Return MyBase.Channel.NarudzbeDobavljaca_ImportDS_Excel_Simple(FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ, DATDOK, Valuta)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginNarudzbeDobavljaca_ImportDS_Excel_Simple(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal DATDOK As Date, ByVal Valuta As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginNarudzbeDobavljaca_ImportDS_Excel_Simple
            ' Forwards all nine values in contract order; the callback and asyncState follow them
            ' unchanged.
            Return MyBase.Channel.BeginNarudzbeDobavljaca_ImportDS_Excel_Simple(FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ, DATDOK, Valuta, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndNarudzbeDobavljaca_ImportDS_Excel_Simple(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndNarudzbeDobavljaca_ImportDS_Excel_Simple
            ' Waits for and returns the reply tied to result. A fault from the remote call is
            ' thrown here, not from Begin.
            Return MyBase.Channel.EndNarudzbeDobavljaca_ImportDS_Excel_Simple(result)
        End Function
        
        ''' <summary>
        ''' The array this method reads has nine slots, two more than the other imports: DATDOK is
        ''' at index 7 and Valuta at index 8. Both must stay in step with
        ''' NarudzbeDobavljaca_ImportDS_Excel_SimpleAsync.
        ''' </summary>
        Private Function OnBeginNarudzbeDobavljaca_ImportDS_Excel_Simple(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim uZagID As Integer = CType(inValues(1),Integer)
            Dim DS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Dim SkladID As Short = CType(inValues(3),Short)
            Dim VS As Short = CType(inValues(4),Short)
            Dim myGNC As Short = CType(inValues(5),Short)
            Dim myGZ As Short = CType(inValues(6),Short)
            ' A Date is a value type, so the value boxed in the array comes back here with the
            ' same value.
            Dim DATDOK As Date = CType(inValues(7),Date)
            Dim Valuta As String = CType(inValues(8),String)
            Return Me.BeginNarudzbeDobavljaca_ImportDS_Excel_Simple(FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ, DATDOK, Valuta, callback, asyncState)
        End Function
        
        Private Function OnEndNarudzbeDobavljaca_ImportDS_Excel_Simple(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndNarudzbeDobavljaca_ImportDS_Excel_Simple(result)
            ' A one-element array holding the string reply, which InvokeAsync passes on as
            ' e.Results.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnNarudzbeDobavljaca_ImportDS_Excel_SimpleCompleted(ByVal state As Object)
            ' The event's hidden backing field is Nothing when nobody has subscribed, so the
            ' completion is skipped.
            If (Not (Me.NarudzbeDobavljaca_ImportDS_Excel_SimpleCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent NarudzbeDobavljaca_ImportDS_Excel_SimpleCompleted(Me, New NarudzbeDobavljaca_ImportDS_Excel_SimpleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub NarudzbeDobavljaca_ImportDS_Excel_SimpleAsync(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal DATDOK As Date, ByVal Valuta As String)
            Me.NarudzbeDobavljaca_ImportDS_Excel_SimpleAsync(FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ, DATDOK, Valuta, Nothing)
        End Sub
        
        Public Overloads Sub NarudzbeDobavljaca_ImportDS_Excel_SimpleAsync(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal DATDOK As Date, ByVal Valuta As String, ByVal userState As Object)
            ' Delegates are created on first use and reused by every later call on this client.
            If (Me.onBeginNarudzbeDobavljaca_ImportDS_Excel_SimpleDelegate Is Nothing) Then
                Me.onBeginNarudzbeDobavljaca_ImportDS_Excel_SimpleDelegate = AddressOf Me.OnBeginNarudzbeDobavljaca_ImportDS_Excel_Simple
            End If
            If (Me.onEndNarudzbeDobavljaca_ImportDS_Excel_SimpleDelegate Is Nothing) Then
                Me.onEndNarudzbeDobavljaca_ImportDS_Excel_SimpleDelegate = AddressOf Me.OnEndNarudzbeDobavljaca_ImportDS_Excel_Simple
            End If
            If (Me.onNarudzbeDobavljaca_ImportDS_Excel_SimpleCompletedDelegate Is Nothing) Then
                Me.onNarudzbeDobavljaca_ImportDS_Excel_SimpleCompletedDelegate = AddressOf Me.OnNarudzbeDobavljaca_ImportDS_Excel_SimpleCompleted
            End If
            ' Order here: FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ, DATDOK, Valuta at indexes
            ' 0 to 8. Any change must be mirrored in
            ' OnBeginNarudzbeDobavljaca_ImportDS_Excel_Simple.
            MyBase.InvokeAsync(Me.onBeginNarudzbeDobavljaca_ImportDS_Excel_SimpleDelegate, New Object() {FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ, DATDOK, Valuta}, Me.onEndNarudzbeDobavljaca_ImportDS_Excel_SimpleDelegate, Me.onNarudzbeDobavljaca_ImportDS_Excel_SimpleCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same seven inputs as the other DataSet imports. The call blocks until the service
        ''' returns its string reply.
        ''' </summary>
        Public Function NarudzbeKupaca_ImportDS_Excel_Simple(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short) As String Implements LineWin.CloudRMServisi2.ICloudRMServisi2.NarudzbeKupaca_ImportDS_Excel_Simple
            Return MyBase.Channel.NarudzbeKupaca_ImportDS_Excel_Simple(FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginNarudzbeKupaca_ImportDS_Excel_Simple(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginNarudzbeKupaca_ImportDS_Excel_Simple
            ' Starts the call and returns immediately; the reply is collected with
            ' EndNarudzbeKupaca_ImportDS_Excel_Simple.
            Return MyBase.Channel.BeginNarudzbeKupaca_ImportDS_Excel_Simple(FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndNarudzbeKupaca_ImportDS_Excel_Simple(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndNarudzbeKupaca_ImportDS_Excel_Simple
            ' Any communication error or service fault of the call started by Begin is thrown
            ' here.
            Return MyBase.Channel.EndNarudzbeKupaca_ImportDS_Excel_Simple(result)
        End Function
        
        ''' <summary>
        ''' Reads the seven-slot array in the order NarudzbeKupaca_ImportDS_Excel_SimpleAsync builds
        ''' it: strings and the DataSet at indexes 0 and 2, numbers at 1 and 3 to 6.
        ''' </summary>
        Private Function OnBeginNarudzbeKupaca_ImportDS_Excel_Simple(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim uZagID As Integer = CType(inValues(1),Integer)
            Dim DS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Dim SkladID As Short = CType(inValues(3),Short)
            Dim VS As Short = CType(inValues(4),Short)
            Dim myGNC As Short = CType(inValues(5),Short)
            Dim myGZ As Short = CType(inValues(6),Short)
            Return Me.BeginNarudzbeKupaca_ImportDS_Excel_Simple(FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ, callback, asyncState)
        End Function
        
        Private Function OnEndNarudzbeKupaca_ImportDS_Excel_Simple(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndNarudzbeKupaca_ImportDS_Excel_Simple(result)
            ' The single string reply becomes the one entry of e.Results.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnNarudzbeKupaca_ImportDS_Excel_SimpleCompleted(ByVal state As Object)
            ' With no subscribers, the completion is dropped without building event args.
            If (Not (Me.NarudzbeKupaca_ImportDS_Excel_SimpleCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent NarudzbeKupaca_ImportDS_Excel_SimpleCompleted(Me, New NarudzbeKupaca_ImportDS_Excel_SimpleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub NarudzbeKupaca_ImportDS_Excel_SimpleAsync(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short)
            Me.NarudzbeKupaca_ImportDS_Excel_SimpleAsync(FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ, Nothing)
        End Sub
        
        Public Overloads Sub NarudzbeKupaca_ImportDS_Excel_SimpleAsync(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal userState As Object)
            If (Me.onBeginNarudzbeKupaca_ImportDS_Excel_SimpleDelegate Is Nothing) Then
                Me.onBeginNarudzbeKupaca_ImportDS_Excel_SimpleDelegate = AddressOf Me.OnBeginNarudzbeKupaca_ImportDS_Excel_Simple
            End If
            If (Me.onEndNarudzbeKupaca_ImportDS_Excel_SimpleDelegate Is Nothing) Then
                Me.onEndNarudzbeKupaca_ImportDS_Excel_SimpleDelegate = AddressOf Me.OnEndNarudzbeKupaca_ImportDS_Excel_Simple
            End If
            If (Me.onNarudzbeKupaca_ImportDS_Excel_SimpleCompletedDelegate Is Nothing) Then
                Me.onNarudzbeKupaca_ImportDS_Excel_SimpleCompletedDelegate = AddressOf Me.OnNarudzbeKupaca_ImportDS_Excel_SimpleCompleted
            End If
            ' The delegates were cached just above. userState is carried untouched to the
            ' completed event.
            MyBase.InvokeAsync(Me.onBeginNarudzbeKupaca_ImportDS_Excel_SimpleDelegate, New Object() {FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ}, Me.onEndNarudzbeKupaca_ImportDS_Excel_SimpleDelegate, Me.onNarudzbeKupaca_ImportDS_Excel_SimpleCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends only FirmaID and ZagID, with no DataSet, and blocks until the string reply is
        ''' returned.
        ''' </summary>
        Public Function Ostali_ZamjeniUlazIzlaz(ByVal FirmaID As String, ByVal ZagID As Integer) As String Implements LineWin.CloudRMServisi2.ICloudRMServisi2.Ostali_ZamjeniUlazIzlaz
            Return MyBase.Channel.Ostali_ZamjeniUlazIzlaz(FirmaID, ZagID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginOstali_ZamjeniUlazIzlaz(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginOstali_ZamjeniUlazIzlaz
            ' Returns without waiting; EndOstali_ZamjeniUlazIzlaz must be called with the returned
            ' IAsyncResult.
            Return MyBase.Channel.BeginOstali_ZamjeniUlazIzlaz(FirmaID, ZagID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndOstali_ZamjeniUlazIzlaz(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndOstali_ZamjeniUlazIzlaz
            ' Faults of the remote call are thrown from here.
            Return MyBase.Channel.EndOstali_ZamjeniUlazIzlaz(result)
        End Function
        
        ''' <summary>
        ''' Two-slot array: index 0 is FirmaID and index 1 is ZagID, matching
        ''' Ostali_ZamjeniUlazIzlazAsync.
        ''' </summary>
        Private Function OnBeginOstali_ZamjeniUlazIzlaz(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginOstali_ZamjeniUlazIzlaz(FirmaID, ZagID, callback, asyncState)
        End Function
        
        Private Function OnEndOstali_ZamjeniUlazIzlaz(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndOstali_ZamjeniUlazIzlaz(result)
            ' Wraps the string reply so InvokeAsync can pass it on as e.Results.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnOstali_ZamjeniUlazIzlazCompleted(ByVal state As Object)
            ' Without an attached handler, the backing field is Nothing and nothing is raised.
            If (Not (Me.Ostali_ZamjeniUlazIzlazCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent Ostali_ZamjeniUlazIzlazCompleted(Me, New Ostali_ZamjeniUlazIzlazCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub Ostali_ZamjeniUlazIzlazAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            Me.Ostali_ZamjeniUlazIzlazAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        Public Overloads Sub Ostali_ZamjeniUlazIzlazAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            If (Me.onBeginOstali_ZamjeniUlazIzlazDelegate Is Nothing) Then
                Me.onBeginOstali_ZamjeniUlazIzlazDelegate = AddressOf Me.OnBeginOstali_ZamjeniUlazIzlaz
            End If
            If (Me.onEndOstali_ZamjeniUlazIzlazDelegate Is Nothing) Then
                Me.onEndOstali_ZamjeniUlazIzlazDelegate = AddressOf Me.OnEndOstali_ZamjeniUlazIzlaz
            End If
            If (Me.onOstali_ZamjeniUlazIzlazCompletedDelegate Is Nothing) Then
                Me.onOstali_ZamjeniUlazIzlazCompletedDelegate = AddressOf Me.OnOstali_ZamjeniUlazIzlazCompleted
            End If
            ' The array has only two entries, FirmaID then ZagID, which
            ' OnBeginOstali_ZamjeniUlazIzlaz reads by position.
            MyBase.InvokeAsync(Me.onBeginOstali_ZamjeniUlazIzlazDelegate, New Object() {FirmaID, ZagID}, Me.onEndOstali_ZamjeniUlazIzlazDelegate, Me.onOstali_ZamjeniUlazIzlazCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Here SkladID is an Integer, while the import operations carry it as a Short; the array
        ''' cast in OnBeginOstali_OdLagera follows this Integer type.
        ''' </summary>
        Public Function Ostali_OdLagera(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Datum As Date, ByVal SkladID As Integer) As String Implements LineWin.CloudRMServisi2.ICloudRMServisi2.Ostali_OdLagera
            Return MyBase.Channel.Ostali_OdLagera(FirmaID, ZagID, Datum, SkladID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginOstali_OdLagera(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Datum As Date, ByVal SkladID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginOstali_OdLagera
            ' The four values are forwarded in contract order, followed by callback and
            ' asyncState.
            Return MyBase.Channel.BeginOstali_OdLagera(FirmaID, ZagID, Datum, SkladID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndOstali_OdLagera(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndOstali_OdLagera
            ' Waits for the reply tied to result and throws any fault of the call.
            Return MyBase.Channel.EndOstali_OdLagera(result)
        End Function
        
        ''' <summary>
        ''' Index 2 holds Datum and index 3 holds SkladID, so the array built in
        ''' Ostali_OdLageraAsync must keep that order.
        ''' </summary>
        Private Function OnBeginOstali_OdLagera(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Datum As Date = CType(inValues(2),Date)
            ' Converted to Integer, unlike the Short SkladID slots of the imports.
            Dim SkladID As Integer = CType(inValues(3),Integer)
            Return Me.BeginOstali_OdLagera(FirmaID, ZagID, Datum, SkladID, callback, asyncState)
        End Function
        
        Private Function OnEndOstali_OdLagera(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndOstali_OdLagera(result)
            ' A one-element array for e.Results.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnOstali_OdLageraCompleted(ByVal state As Object)
            ' Skipped when nobody has subscribed to Ostali_OdLageraCompleted.
            If (Not (Me.Ostali_OdLageraCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent Ostali_OdLageraCompleted(Me, New Ostali_OdLageraCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub Ostali_OdLageraAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Datum As Date, ByVal SkladID As Integer)
            Me.Ostali_OdLageraAsync(FirmaID, ZagID, Datum, SkladID, Nothing)
        End Sub
        
        Public Overloads Sub Ostali_OdLageraAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Datum As Date, ByVal SkladID As Integer, ByVal userState As Object)
            If (Me.onBeginOstali_OdLageraDelegate Is Nothing) Then
                Me.onBeginOstali_OdLageraDelegate = AddressOf Me.OnBeginOstali_OdLagera
            End If
            If (Me.onEndOstali_OdLageraDelegate Is Nothing) Then
                Me.onEndOstali_OdLageraDelegate = AddressOf Me.OnEndOstali_OdLagera
            End If
            If (Me.onOstali_OdLageraCompletedDelegate Is Nothing) Then
                Me.onOstali_OdLageraCompletedDelegate = AddressOf Me.OnOstali_OdLageraCompleted
            End If
            ' Array order: FirmaID, ZagID, Datum, SkladID at indexes 0 to 3. userState comes back
            ' unread as e.UserState.
            MyBase.InvokeAsync(Me.onBeginOstali_OdLageraDelegate, New Object() {FirmaID, ZagID, Datum, SkladID}, Me.onEndOstali_OdLageraDelegate, Me.onOstali_OdLageraCompletedDelegate, userState)
        End Sub
    End Class
    
End Namespace
