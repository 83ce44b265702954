' Client-side operations for a WCF service contract, each offered in several calling styles that
' all end at the same channel. A wrapper-form method sends its request object straight to the base
' Channel. An overload taking loose arguments fills a request object and calls that wrapper
' through the interface. Begin/End pairs do the same over the IAsyncResult pattern. The
' event-based XxxAsync methods cache three delegates in fields of this class on first use and hand
' them to ClientBase.InvokeAsync, which calls OnBegin with the packed argument array, then OnEnd
' with the IAsyncResult, then OnXxxCompleted to raise the completion event, so array positions
' packed in XxxAsync, read in OnBegin and returned from OnEnd must line up.
Option Strict On
Option Explicit On


Namespace CloudRMServisi
    
    Partial Public Class CloudRMServisiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi)
        Implements LineWin.CloudRMServisi.ICloudRMServisi
        
        ''' <summary>
        ''' End step of the event-based PRI_RasporedZavisnihTroskova call. InvokeAsync passes the
        ''' IAsyncResult here, and the string reply from EndPRI_RasporedZavisnihTroskova is boxed
        ''' into a one-element array. That array becomes Results of the completed event args, so the
        ''' reply sits at index 0.
        ''' </summary>
        Private Function OnEndPRI_RasporedZavisnihTroskova(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndPRI_RasporedZavisnihTroskova(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Called by InvokeAsync after the end step, with state holding the base class's
        ''' InvokeAsyncCompletedEventArgs. Error and Cancelled are passed on unchanged, so a fault
        ''' caught by InvokeAsync reaches subscribers as Error rather than being thrown here.
        ''' </summary>
        Private Sub OnPRI_RasporedZavisnihTroskovaCompleted(ByVal state As Object)
            ' PRI_RasporedZavisnihTroskovaCompletedEvent is the event's backing field and is
            ' Nothing when no handler is attached; in that case the result is dropped and nothing
            ' is raised. Not applies after Is, so the test reads as "handlers exist".
            If (Not (Me.PRI_RasporedZavisnihTroskovaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent PRI_RasporedZavisnihTroskovaCompleted(Me, New LineWin.CloudRMServisi.PRI_RasporedZavisnihTroskovaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that starts the call with no user state. Callers who run several of
        ''' these calls at once and need to tell their completions apart should use the overload
        ''' that takes userState.
        ''' </summary>
        Public Overloads Sub PRI_RasporedZavisnihTroskovaAsync(ByVal FirmaID As String, ByVal otacZagID As Integer, ByVal Vrsta As Short)
            Me.PRI_RasporedZavisnihTroskovaAsync(FirmaID, otacZagID, Vrsta, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point that returns at once; the outcome arrives through
        ''' PRI_RasporedZavisnihTroskovaCompleted. The three delegates are created on the first call
        ''' for this client instance and reused on later calls.
        ''' </summary>
        Public Overloads Sub PRI_RasporedZavisnihTroskovaAsync(ByVal FirmaID As String, ByVal otacZagID As Integer, ByVal Vrsta As Short, ByVal userState As Object)
            If (Me.onBeginPRI_RasporedZavisnihTroskovaDelegate Is Nothing) Then
                Me.onBeginPRI_RasporedZavisnihTroskovaDelegate = AddressOf Me.OnBeginPRI_RasporedZavisnihTroskova
            End If
            If (Me.onEndPRI_RasporedZavisnihTroskovaDelegate Is Nothing) Then
                Me.onEndPRI_RasporedZavisnihTroskovaDelegate = AddressOf Me.OnEndPRI_RasporedZavisnihTroskova
            End If
            If (Me.onPRI_RasporedZavisnihTroskovaCompletedDelegate Is Nothing) Then
                Me.onPRI_RasporedZavisnihTroskovaCompletedDelegate = AddressOf Me.OnPRI_RasporedZavisnihTroskovaCompleted
            End If
            ' FirmaID, otacZagID and Vrsta are packed in this order, and InvokeAsync hands this
            ' array unchanged to the begin delegate as its inValues.
            Me.InvokeAsync(Me.onBeginPRI_RasporedZavisnihTroskovaDelegate, New Object() {FirmaID, otacZagID, Vrsta}, Me.onEndPRI_RasporedZavisnihTroskovaDelegate, Me.onPRI_RasporedZavisnihTroskovaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract form of the operation, which sends the whole PrijenosniceReportsReq
        ''' as-is over MyBase.Channel, the proxy that ClientBase creates. The Advanced attribute
        ''' hides it from ordinary editor completion in favour of the loose-argument overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PRI_PrintIzvjestaje(ByVal request As LineWin.CloudRMServisi.PrijenosniceReportsReq) As LineWin.CloudRMServisi.ServisiResponseDS Implements LineWin.CloudRMServisi.ICloudRMServisi.PRI_PrintIzvjestaje
            Return MyBase.Channel.PRI_PrintIzvjestaje(request)
        End Function
        
        ''' <summary>
        ''' Synchronous call that takes separate arguments. Each argument is copied into a new
        ''' PrijenosniceReportsReq, and the request goes through the interface method above. The
        ''' response is then split: its DataSet comes back through the ByRef xDS, and its sOdgovor
        ''' string is the return value.
        ''' </summary>
        Public Function PRI_PrintIzvjestaje(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal RMZ_OTAC_ID As Integer, ByVal xSort As String, ByVal PodVD As Short, <System.Runtime.InteropServices.OutAttribute()> ByRef xDS As System.Data.DataSet) As String
            Dim inValue As LineWin.CloudRMServisi.PrijenosniceReportsReq = New LineWin.CloudRMServisi.PrijenosniceReportsReq()
            inValue.FirmaID = FirmaID
            inValue.RMZ_ID = RMZ_ID
            inValue.RMZ_OTAC_ID = RMZ_OTAC_ID
            inValue.xSort = xSort
            inValue.PodVD = PodVD
            ' Casting Me to the interface routes the call through the Implements method, which is
            ' the one place that touches the channel for this operation.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDS = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).PRI_PrintIzvjestaje(inValue)
            xDS = retVal.xDS
            Return retVal.sOdgovor
        End Function
        
        ''' <summary>
        ''' Starts the wrapper-form request on the channel without blocking. callback runs when the
        ''' reply is ready, and asyncState travels in the IAsyncResult to the matching End call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPRI_PrintIzvjestaje(ByVal request As LineWin.CloudRMServisi.PrijenosniceReportsReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPRI_PrintIzvjestaje
            Return MyBase.Channel.BeginPRI_PrintIzvjestaje(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Asynchronous twin of the loose-argument overload. It builds the same request object
        ''' field by field and starts it through the interface, so the returned IAsyncResult must
        ''' later go to one of the EndPRI_PrintIzvjestaje overloads.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPRI_PrintIzvjestaje(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal RMZ_OTAC_ID As Integer, ByVal xSort As String, ByVal PodVD As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.PrijenosniceReportsReq = New LineWin.CloudRMServisi.PrijenosniceReportsReq()
            inValue.FirmaID = FirmaID
            inValue.RMZ_ID = RMZ_ID
            inValue.RMZ_OTAC_ID = RMZ_OTAC_ID
            inValue.xSort = xSort
            inValue.PodVD = PodVD
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPRI_PrintIzvjestaje(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by either BeginPRI_PrintIzvjestaje overload and returns the
        ''' whole response object. A fault in the reply is thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPRI_PrintIzvjestaje(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDS Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPRI_PrintIzvjestaje
            Return MyBase.Channel.EndPRI_PrintIzvjestaje(result)
        End Function
        
        ''' <summary>
        ''' Unwrapping End overload used by the event-based path. It can share the name
        ''' EndPRI_PrintIzvjestaje with the interface method because its extra ByRef parameter makes
        ''' the two signatures differ.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPRI_PrintIzvjestaje(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef xDS As System.Data.DataSet) As String
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDS = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndPRI_PrintIzvjestaje(result)
            xDS = retVal.xDS
            Return retVal.sOdgovor
        End Function
        
        ''' <summary>
        ''' Begin step of the event-based call. inValues is the array packed by
        ''' PRI_PrintIzvjestajeAsync, and indices 0 to 4 here must match that packing. A reordered
        ''' array would feed values into the wrong parameters or fail to convert under Option
        ''' Strict.
        ''' </summary>
        Private Function OnBeginPRI_PrintIzvjestaje(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim RMZ_ID As Integer = CType(inValues(1),Integer)
            Dim RMZ_OTAC_ID As Integer = CType(inValues(2),Integer)
            Dim xSort As String = CType(inValues(3),String)
            Dim PodVD As Short = CType(inValues(4),Short)
            Return Me.BeginPRI_PrintIzvjestaje(FirmaID, RMZ_ID, RMZ_OTAC_ID, xSort, PodVD, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End step of the event-based call. It builds a two-element result array with the DataSet
        ''' at index 0 and the string reply at index 1, and Results carries that order into
        ''' PRI_PrintIzvjestajeCompletedEventArgs.
        ''' </summary>
        Private Function OnEndPRI_PrintIzvjestaje(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization returns the type's default, which is Nothing for a
            ' DataSet. It only gives xDS a value before xDS is passed ByRef, and the End call then
            ' overwrites it with the response DataSet.
            Dim xDS As System.Data.DataSet = Me.GetDefaultValueForInitialization(Of System.Data.DataSet)
            Dim retVal As String = Me.EndPRI_PrintIzvjestaje(result, xDS)
            Return New Object() {xDS, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PRI_PrintIzvjestajeCompleted only when a handler is attached. It wraps the base
        ''' args' Results, Error, Cancelled and UserState in the operation-specific args type.
        ''' </summary>
        Private Sub OnPRI_PrintIzvjestajeCompleted(ByVal state As Object)
            If (Not (Me.PRI_PrintIzvjestajeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent PRI_PrintIzvjestajeCompleted(Me, New LineWin.CloudRMServisi.PRI_PrintIzvjestajeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the event-based print-report call without a user state, which is the same as
        ''' passing Nothing as userState.
        ''' </summary>
        Public Overloads Sub PRI_PrintIzvjestajeAsync(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal RMZ_OTAC_ID As Integer, ByVal xSort As String, ByVal PodVD As Short)
            Me.PRI_PrintIzvjestajeAsync(FirmaID, RMZ_ID, RMZ_OTAC_ID, xSort, PodVD, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns immediately. InvokeAsync runs the begin, end and completion delegates in that
        ''' order, and it posts the completion through an AsyncOperation created at call time. That
        ''' means the completion runs on the caller's synchronization context, such as a UI thread,
        ''' when one exists.
        ''' </summary>
        Public Overloads Sub PRI_PrintIzvjestajeAsync(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal RMZ_OTAC_ID As Integer, ByVal xSort As String, ByVal PodVD As Short, ByVal userState As Object)
            If (Me.onBeginPRI_PrintIzvjestajeDelegate Is Nothing) Then
                Me.onBeginPRI_PrintIzvjestajeDelegate = AddressOf Me.OnBeginPRI_PrintIzvjestaje
            End If
            If (Me.onEndPRI_PrintIzvjestajeDelegate Is Nothing) Then
                Me.onEndPRI_PrintIzvjestajeDelegate = AddressOf Me.OnEndPRI_PrintIzvjestaje
            End If
            If (Me.onPRI_PrintIzvjestajeCompletedDelegate Is Nothing) Then
                Me.onPRI_PrintIzvjestajeCompletedDelegate = AddressOf Me.OnPRI_PrintIzvjestajeCompleted
            End If
            ' The array order FirmaID, RMZ_ID, RMZ_OTAC_ID, xSort, PodVD matches indices 0 to 4 in
            ' OnBeginPRI_PrintIzvjestaje.
            Me.InvokeAsync(Me.onBeginPRI_PrintIzvjestajeDelegate, New Object() {FirmaID, RMZ_ID, RMZ_OTAC_ID, xSort, PodVD}, Me.onEndPRI_PrintIzvjestajeDelegate, Me.onPRI_PrintIzvjestajeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Wrapper form of the declaration export. It sends Servisi_ExportDeklaracijaRequest over
        ''' the channel and returns the response object as received.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Servisi_ExportDeklaracija(ByVal request As LineWin.CloudRMServisi.Servisi_ExportDeklaracijaRequest) As LineWin.CloudRMServisi.Servisi_ExportDeklaracijaResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.Servisi_ExportDeklaracija
            Return MyBase.Channel.Servisi_ExportDeklaracija(request)
        End Function
        
        ''' <summary>
        ''' Loose-argument export. The six arguments fill a Servisi_ExportDeklaracijaRequest, and
        ''' only Servisi_ExportDeklaracijaResult, a byte array, is taken from the response. This
        ''' method does not interpret those bytes.
        ''' </summary>
        Public Function Servisi_ExportDeklaracija(ByVal Firma As String, ByVal ZagID As Integer, ByVal Kolicinski As Boolean, ByVal BrojimUlaz As Byte, ByVal mGZ As Short, ByVal TKM As String) As Byte()
            Dim inValue As LineWin.CloudRMServisi.Servisi_ExportDeklaracijaRequest = New LineWin.CloudRMServisi.Servisi_ExportDeklaracijaRequest()
            inValue.Firma = Firma
            inValue.ZagID = ZagID
            inValue.Kolicinski = Kolicinski
            inValue.BrojimUlaz = BrojimUlaz
            inValue.mGZ = mGZ
            inValue.TKM = TKM
            ' The interface cast makes the Implements method above perform the channel call.
            Dim retVal As LineWin.CloudRMServisi.Servisi_ExportDeklaracijaResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).Servisi_ExportDeklaracija(inValue)
            Return retVal.Servisi_ExportDeklaracijaResult
        End Function
        
        ''' <summary>
        ''' Starts the wrapper-form export on the channel. Pair it with
        ''' CloudRMServisi_ICloudRMServisi_EndServisi_ExportDeklaracija, or with the Byte()
        ''' EndServisi_ExportDeklaracija below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginServisi_ExportDeklaracija(ByVal request As LineWin.CloudRMServisi.Servisi_ExportDeklaracijaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginServisi_ExportDeklaracija
            Return MyBase.Channel.BeginServisi_ExportDeklaracija(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same six-field request as the synchronous overload and starts it through the
        ''' interface without waiting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginServisi_ExportDeklaracija(ByVal Firma As String, ByVal ZagID As Integer, ByVal Kolicinski As Boolean, ByVal BrojimUlaz As Byte, ByVal mGZ As Short, ByVal TKM As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.Servisi_ExportDeklaracijaRequest = New LineWin.CloudRMServisi.Servisi_ExportDeklaracijaRequest()
            inValue.Firma = Firma
            inValue.ZagID = ZagID
            inValue.Kolicinski = Kolicinski
            inValue.BrojimUlaz = BrojimUlaz
            inValue.mGZ = mGZ
            inValue.TKM = TKM
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginServisi_ExportDeklaracija(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Implements the interface's EndServisi_ExportDeklaracija under a different name. The
        ''' public EndServisi_ExportDeklaracija below takes the same single IAsyncResult and differs
        ''' only in return type, which Visual Basic does not accept as an overload. The Implements
        ''' clause therefore maps the interface member onto this name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CloudRMServisi_ICloudRMServisi_EndServisi_ExportDeklaracija(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.Servisi_ExportDeklaracijaResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.EndServisi_ExportDeklaracija
            Return MyBase.Channel.EndServisi_ExportDeklaracija(result)
        End Function
        
        ''' <summary>
        ''' Completes an export started by either BeginServisi_ExportDeklaracija overload and
        ''' returns just the byte array. It reaches the channel through the interface cast, which
        ''' means through the renamed method above.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndServisi_ExportDeklaracija(ByVal result As System.IAsyncResult) As Byte()
            Dim retVal As LineWin.CloudRMServisi.Servisi_ExportDeklaracijaResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndServisi_ExportDeklaracija(result)
            Return retVal.Servisi_ExportDeklaracijaResult
        End Function
        
        ''' <summary>
        ''' Begin step used by InvokeAsync. Indices 0 to 5 mirror the array built in
        ''' Servisi_ExportDeklaracijaAsync, with BrojimUlaz at 3 as a Byte and mGZ at 4 as a Short.
        ''' </summary>
        Private Function OnBeginServisi_ExportDeklaracija(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Kolicinski As Boolean = CType(inValues(2),Boolean)
            Dim BrojimUlaz As Byte = CType(inValues(3),Byte)
            Dim mGZ As Short = CType(inValues(4),Short)
            Dim TKM As String = CType(inValues(5),String)
            Return Me.BeginServisi_ExportDeklaracija(Firma, ZagID, Kolicinski, BrojimUlaz, mGZ, TKM, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the exported bytes in a one-element array, so Results(0) of the completed event
        ''' args holds them.
        ''' </summary>
        Private Function OnEndServisi_ExportDeklaracija(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Byte() = Me.EndServisi_ExportDeklaracija(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Servisi_ExportDeklaracijaCompleted when at least one handler is attached; with no
        ''' handlers, the bytes are discarded.
        ''' </summary>
        Private Sub OnServisi_ExportDeklaracijaCompleted(ByVal state As Object)
            If (Not (Me.Servisi_ExportDeklaracijaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent Servisi_ExportDeklaracijaCompleted(Me, New LineWin.CloudRMServisi.Servisi_ExportDeklaracijaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the event-based export with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Servisi_ExportDeklaracijaAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal Kolicinski As Boolean, ByVal BrojimUlaz As Byte, ByVal mGZ As Short, ByVal TKM As String)
            Me.Servisi_ExportDeklaracijaAsync(Firma, ZagID, Kolicinski, BrojimUlaz, mGZ, TKM, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the begin, end and completion delegates in fields on the first call, then starts
        ''' the export through InvokeAsync and returns at once.
        ''' </summary>
        Public Overloads Sub Servisi_ExportDeklaracijaAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal Kolicinski As Boolean, ByVal BrojimUlaz As Byte, ByVal mGZ As Short, ByVal TKM As String, ByVal userState As Object)
            If (Me.onBeginServisi_ExportDeklaracijaDelegate Is Nothing) Then
                Me.onBeginServisi_ExportDeklaracijaDelegate = AddressOf Me.OnBeginServisi_ExportDeklaracija
            End If
            If (Me.onEndServisi_ExportDeklaracijaDelegate Is Nothing) Then
                Me.onEndServisi_ExportDeklaracijaDelegate = AddressOf Me.OnEndServisi_ExportDeklaracija
            End If
            If (Me.onServisi_ExportDeklaracijaCompletedDelegate Is Nothing) Then
                Me.onServisi_ExportDeklaracijaCompletedDelegate = AddressOf Me.OnServisi_ExportDeklaracijaCompleted
            End If
            ' The argument order here fixes the indices that OnBeginServisi_ExportDeklaracija
            ' reads.
            Me.InvokeAsync(Me.onBeginServisi_ExportDeklaracijaDelegate, New Object() {Firma, ZagID, Kolicinski, BrojimUlaz, mGZ, TKM}, Me.onEndServisi_ExportDeklaracijaDelegate, Me.onServisi_ExportDeklaracijaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Wrapper form of the CSV export. Its request type adds bSamoNoveCijene to the fields of
        ''' the plain export.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Servisi_ExportDeklaracijaCSV(ByVal request As LineWin.CloudRMServisi.Servisi_ExportDeklaracijaCSVRequest) As LineWin.CloudRMServisi.Servisi_ExportDeklaracijaCSVResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.Servisi_ExportDeklaracijaCSV
            Return MyBase.Channel.Servisi_ExportDeklaracijaCSV(request)
        End Function
        
        ''' <summary>
        ''' Same flow as Servisi_ExportDeklaracija, with one extra flag copied into the request. The
        ''' byte array in Servisi_ExportDeklaracijaCSVResult is returned as received.
        ''' </summary>
        Public Function Servisi_ExportDeklaracijaCSV(ByVal Firma As String, ByVal ZagID As Integer, ByVal Kolicinski As Boolean, ByVal BrojimUlaz As Byte, ByVal mGZ As Short, ByVal TKM As String, ByVal bSamoNoveCijene As Boolean) As Byte()
            Dim inValue As LineWin.CloudRMServisi.Servisi_ExportDeklaracijaCSVRequest = New LineWin.CloudRMServisi.Servisi_ExportDeklaracijaCSVRequest()
            inValue.Firma = Firma
            inValue.ZagID = ZagID
            inValue.Kolicinski = Kolicinski
            inValue.BrojimUlaz = BrojimUlaz
            inValue.mGZ = mGZ
            inValue.TKM = TKM
            inValue.bSamoNoveCijene = bSamoNoveCijene
            Dim retVal As LineWin.CloudRMServisi.Servisi_ExportDeklaracijaCSVResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).Servisi_ExportDeklaracijaCSV(inValue)
            Return retVal.Servisi_ExportDeklaracijaCSVResult
        End Function
        
        ''' <summary>
        ''' Starts the wrapper-form CSV export on the channel without blocking.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginServisi_ExportDeklaracijaCSV(ByVal request As LineWin.CloudRMServisi.Servisi_ExportDeklaracijaCSVRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginServisi_ExportDeklaracijaCSV
            Return MyBase.Channel.BeginServisi_ExportDeklaracijaCSV(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Fills the seven-field CSV request and starts it through the interface; finish it with
        ''' EndServisi_ExportDeklaracijaCSV.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginServisi_ExportDeklaracijaCSV(ByVal Firma As String, ByVal ZagID As Integer, ByVal Kolicinski As Boolean, ByVal BrojimUlaz As Byte, ByVal mGZ As Short, ByVal TKM As String, ByVal bSamoNoveCijene As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.Servisi_ExportDeklaracijaCSVRequest = New LineWin.CloudRMServisi.Servisi_ExportDeklaracijaCSVRequest()
            inValue.Firma = Firma
            inValue.ZagID = ZagID
            inValue.Kolicinski = Kolicinski
            inValue.BrojimUlaz = BrojimUlaz
            inValue.mGZ = mGZ
            inValue.TKM = TKM
            inValue.bSamoNoveCijene = bSamoNoveCijene
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginServisi_ExportDeklaracijaCSV(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Renamed implementation of the interface's EndServisi_ExportDeklaracijaCSV, for the same
        ''' reason as in the plain export: the Byte() overload below has an identical parameter
        ''' list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CloudRMServisi_ICloudRMServisi_EndServisi_ExportDeklaracijaCSV(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.Servisi_ExportDeklaracijaCSVResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.EndServisi_ExportDeklaracijaCSV
            Return MyBase.Channel.EndServisi_ExportDeklaracijaCSV(result)
        End Function
        
        ''' <summary>
        ''' Finishes a CSV export through the interface and returns only its bytes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndServisi_ExportDeklaracijaCSV(ByVal result As System.IAsyncResult) As Byte()
            Dim retVal As LineWin.CloudRMServisi.Servisi_ExportDeklaracijaCSVResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndServisi_ExportDeklaracijaCSV(result)
            Return retVal.Servisi_ExportDeklaracijaCSVResult
        End Function
        
        ''' <summary>
        ''' Reads the seven values packed by Servisi_ExportDeklaracijaCSVAsync, with bSamoNoveCijene
        ''' last at index 6.
        ''' </summary>
        Private Function OnBeginServisi_ExportDeklaracijaCSV(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Kolicinski As Boolean = CType(inValues(2),Boolean)
            Dim BrojimUlaz As Byte = CType(inValues(3),Byte)
            Dim mGZ As Short = CType(inValues(4),Short)
            Dim TKM As String = CType(inValues(5),String)
            Dim bSamoNoveCijene As Boolean = CType(inValues(6),Boolean)
            Return Me.BeginServisi_ExportDeklaracijaCSV(Firma, ZagID, Kolicinski, BrojimUlaz, mGZ, TKM, bSamoNoveCijene, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Result array for the CSV completion event, with the bytes at index 0.
        ''' </summary>
        Private Function OnEndServisi_ExportDeklaracijaCSV(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Byte() = Me.EndServisi_ExportDeklaracijaCSV(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Servisi_ExportDeklaracijaCSVCompleted only when handlers exist, and forwards
        ''' Error and Cancelled as InvokeAsync reported them.
        ''' </summary>
        Private Sub OnServisi_ExportDeklaracijaCSVCompleted(ByVal state As Object)
            If (Not (Me.Servisi_ExportDeklaracijaCSVCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent Servisi_ExportDeklaracijaCSVCompleted(Me, New LineWin.CloudRMServisi.Servisi_ExportDeklaracijaCSVCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the CSV export in event style with no user state.
        ''' </summary>
        Public Overloads Sub Servisi_ExportDeklaracijaCSVAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal Kolicinski As Boolean, ByVal BrojimUlaz As Byte, ByVal mGZ As Short, ByVal TKM As String, ByVal bSamoNoveCijene As Boolean)
            Me.Servisi_ExportDeklaracijaCSVAsync(Firma, ZagID, Kolicinski, BrojimUlaz, mGZ, TKM, bSamoNoveCijene, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the three delegates on first use, then hands them with the seven packed
        ''' arguments to InvokeAsync.
        ''' </summary>
        Public Overloads Sub Servisi_ExportDeklaracijaCSVAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal Kolicinski As Boolean, ByVal BrojimUlaz As Byte, ByVal mGZ As Short, ByVal TKM As String, ByVal bSamoNoveCijene As Boolean, ByVal userState As Object)
            If (Me.onBeginServisi_ExportDeklaracijaCSVDelegate Is Nothing) Then
                Me.onBeginServisi_ExportDeklaracijaCSVDelegate = AddressOf Me.OnBeginServisi_ExportDeklaracijaCSV
            End If
            If (Me.onEndServisi_ExportDeklaracijaCSVDelegate Is Nothing) Then
                Me.onEndServisi_ExportDeklaracijaCSVDelegate = AddressOf Me.OnEndServisi_ExportDeklaracijaCSV
            End If
            If (Me.onServisi_ExportDeklaracijaCSVCompletedDelegate Is Nothing) Then
                Me.onServisi_ExportDeklaracijaCSVCompletedDelegate = AddressOf Me.OnServisi_ExportDeklaracijaCSVCompleted
            End If
            Me.InvokeAsync(Me.onBeginServisi_ExportDeklaracijaCSVDelegate, New Object() {Firma, ZagID, Kolicinski, BrojimUlaz, mGZ, TKM, bSamoNoveCijene}, Me.onEndServisi_ExportDeklaracijaCSVDelegate, Me.onServisi_ExportDeklaracijaCSVCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike the wrapper-based operations in this class, this one takes its arguments
        ''' directly, so there is a single synchronous method. It forwards the three values to the
        ''' channel and returns the DataSet as received.
        ''' </summary>
        Public Function ArtikalInfo_ProdajaNabavkaMjeseci_Selrenia(ByVal FirmaID As String, ByVal zaSifru As String, ByVal naDan As Date) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.ArtikalInfo_ProdajaNabavkaMjeseci_Selrenia
            Return MyBase.Channel.ArtikalInfo_ProdajaNabavkaMjeseci_Selrenia(FirmaID, zaSifru, naDan)
        End Function
        
        ''' <summary>
        ''' Begin side of the same direct-argument operation. No wrapping or unwrapping is needed,
        ''' so it goes straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginArtikalInfo_ProdajaNabavkaMjeseci_Selrenia(ByVal FirmaID As String, ByVal zaSifru As String, ByVal naDan As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginArtikalInfo_ProdajaNabavkaMjeseci_Selrenia
            Return MyBase.Channel.BeginArtikalInfo_ProdajaNabavkaMjeseci_Selrenia(FirmaID, zaSifru, naDan, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginArtikalInfo_ProdajaNabavkaMjeseci_Selrenia and returns
        ''' the service's DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndArtikalInfo_ProdajaNabavkaMjeseci_Selrenia(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.EndArtikalInfo_ProdajaNabavkaMjeseci_Selrenia
            Return MyBase.Channel.EndArtikalInfo_ProdajaNabavkaMjeseci_Selrenia(result)
        End Function
        
        ''' <summary>
        ''' Begin step for InvokeAsync, which unpacks FirmaID, zaSifru and naDan from positions 0, 1
        ''' and 2.
        ''' </summary>
        Private Function OnBeginArtikalInfo_ProdajaNabavkaMjeseci_Selrenia(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim zaSifru As String = CType(inValues(1),String)
            ' naDan arrives boxed as a Date and is unboxed back to one, so its value is sent
            ' unchanged.
            Dim naDan As Date = CType(inValues(2),Date)
            Return Me.BeginArtikalInfo_ProdajaNabavkaMjeseci_Selrenia(FirmaID, zaSifru, naDan, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the returned DataSet as Results(0) for the completed event args.
        ''' </summary>
        Private Function OnEndArtikalInfo_ProdajaNabavkaMjeseci_Selrenia(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndArtikalInfo_ProdajaNabavkaMjeseci_Selrenia(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises the completion event only when a handler is attached, passing Error and Cancelled
        ''' through.
        ''' </summary>
        Private Sub OnArtikalInfo_ProdajaNabavkaMjeseci_SelreniaCompleted(ByVal state As Object)
            If (Not (Me.ArtikalInfo_ProdajaNabavkaMjeseci_SelreniaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent ArtikalInfo_ProdajaNabavkaMjeseci_SelreniaCompleted(Me, New LineWin.CloudRMServisi.ArtikalInfo_ProdajaNabavkaMjeseci_SelreniaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Event-based call with no user state.
        ''' </summary>
        Public Overloads Sub ArtikalInfo_ProdajaNabavkaMjeseci_SelreniaAsync(ByVal FirmaID As String, ByVal zaSifru As String, ByVal naDan As Date)
            Me.ArtikalInfo_ProdajaNabavkaMjeseci_SelreniaAsync(FirmaID, zaSifru, naDan, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the begin, end and completion delegates on the first call for this client
        ''' instance, then starts the call through InvokeAsync and returns without waiting.
        ''' </summary>
        Public Overloads Sub ArtikalInfo_ProdajaNabavkaMjeseci_SelreniaAsync(ByVal FirmaID As String, ByVal zaSifru As String, ByVal naDan As Date, ByVal userState As Object)
            If (Me.onBeginArtikalInfo_ProdajaNabavkaMjeseci_SelreniaDelegate Is Nothing) Then
                Me.onBeginArtikalInfo_ProdajaNabavkaMjeseci_SelreniaDelegate = AddressOf Me.OnBeginArtikalInfo_ProdajaNabavkaMjeseci_Selrenia
            End If
            If (Me.onEndArtikalInfo_ProdajaNabavkaMjeseci_SelreniaDelegate Is Nothing) Then
                Me.onEndArtikalInfo_ProdajaNabavkaMjeseci_SelreniaDelegate = AddressOf Me.OnEndArtikalInfo_ProdajaNabavkaMjeseci_Selrenia
            End If
            If (Me.onArtikalInfo_ProdajaNabavkaMjeseci_SelreniaCompletedDelegate Is Nothing) Then
                Me.onArtikalInfo_ProdajaNabavkaMjeseci_SelreniaCompletedDelegate = AddressOf Me.OnArtikalInfo_ProdajaNabavkaMjeseci_SelreniaCompleted
            End If
            ' The argument order must match the indices in
            ' OnBeginArtikalInfo_ProdajaNabavkaMjeseci_Selrenia.
            Me.InvokeAsync(Me.onBeginArtikalInfo_ProdajaNabavkaMjeseci_SelreniaDelegate, New Object() {FirmaID, zaSifru, naDan}, Me.onEndArtikalInfo_ProdajaNabavkaMjeseci_SelreniaDelegate, Me.onArtikalInfo_ProdajaNabavkaMjeseci_SelreniaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Wrapper form of the article lookup. ServisiRequest14 is sent as-is, and the
        ''' ServisiResponseDT is returned whole.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ArtikalInfo(ByVal request As LineWin.CloudRMServisi.ServisiRequest14) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.ArtikalInfo
            Return MyBase.Channel.ArtikalInfo(request)
        End Function
        
        ''' <summary>
        ''' Loose-argument article lookup. All fourteen filter values are copied into one
        ''' ServisiRequest14. The response is then split so that its XDT table is the return value
        ''' and sOdgovor comes back through the ByRef parameter.
        ''' </summary>
        Public Function ArtikalInfo(ByVal FirmaID As String, ByVal Sifra As String, ByVal KataloskiBr As String, ByVal NazivArtikla As String, ByVal Grupe As String, ByVal JeZbirno_JeKupac As Boolean, ByVal Juzer As System.Guid, ByVal VrstaDok As Short, ByVal SamoValidniPredRn As Boolean, ByVal Kupac_Primalac As String, ByVal StatusKnjizeno As Byte, ByVal ZamjenskaGrupa As String, ByVal Proizvodjac As String, ByVal Brend As String, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest14 = New LineWin.CloudRMServisi.ServisiRequest14()
            inValue.FirmaID = FirmaID
            inValue.Sifra = Sifra
            inValue.KataloskiBr = KataloskiBr
            inValue.NazivArtikla = NazivArtikla
            inValue.Grupe = Grupe
            inValue.JeZbirno_JeKupac = JeZbirno_JeKupac
            inValue.Juzer = Juzer
            inValue.VrstaDok = VrstaDok
            inValue.SamoValidniPredRn = SamoValidniPredRn
            inValue.Kupac_Primalac = Kupac_Primalac
            inValue.StatusKnjizeno = StatusKnjizeno
            inValue.ZamjenskaGrupa = ZamjenskaGrupa
            inValue.Proizvodjac = Proizvodjac
            inValue.Brend = Brend
            ' Going through the interface makes the wrapper method above the one that reaches the
            ' channel.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).ArtikalInfo(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Starts the wrapper-form lookup on the channel, and the IAsyncResult carries asyncState
        ''' to the completion side.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginArtikalInfo(ByVal request As LineWin.CloudRMServisi.ServisiRequest14, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginArtikalInfo
            Return MyBase.Channel.BeginArtikalInfo(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart of the loose-argument lookup. It fills the same fourteen
        ''' fields, starts the request through the interface and returns the IAsyncResult without
        ''' waiting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginArtikalInfo(ByVal FirmaID As String, ByVal Sifra As String, ByVal KataloskiBr As String, ByVal NazivArtikla As String, ByVal Grupe As String, ByVal JeZbirno_JeKupac As Boolean, ByVal Juzer As System.Guid, ByVal VrstaDok As Short, ByVal SamoValidniPredRn As Boolean, ByVal Kupac_Primalac As String, ByVal StatusKnjizeno As Byte, ByVal ZamjenskaGrupa As String, ByVal Proizvodjac As String, ByVal Brend As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest14 = New LineWin.CloudRMServisi.ServisiRequest14()
            inValue.FirmaID = FirmaID
            inValue.Sifra = Sifra
            inValue.KataloskiBr = KataloskiBr
            inValue.NazivArtikla = NazivArtikla
            inValue.Grupe = Grupe
            inValue.JeZbirno_JeKupac = JeZbirno_JeKupac
            inValue.Juzer = Juzer
            inValue.VrstaDok = VrstaDok
            inValue.SamoValidniPredRn = SamoValidniPredRn
            inValue.Kupac_Primalac = Kupac_Primalac
            inValue.StatusKnjizeno = StatusKnjizeno
            inValue.ZamjenskaGrupa = ZamjenskaGrupa
            inValue.Proizvodjac = Proizvodjac
            inValue.Brend = Brend
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginArtikalInfo(inValue, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
