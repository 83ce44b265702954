' Exposes operations of the ICloudRMServisi2 service contract through a WCF ClientBase, mostly in
' three forms each: a blocking call, a Begin/End pair for the IAsyncResult pattern, and an Async
' method that raises a Completed event. Blocking and Begin/End calls go straight to the base
' channel. Each Async method packs its arguments into an Object array and hands
' ClientBase.InvokeAsync three cached delegates: OnBegin unpacks the array, OnEnd packs the
' outputs, and OnCompleted wraps them in typed event args. Report_RadniNaloziServisa adds
' overloads that wrap FirmaID and ID_ili_Skladiste in a ServisiRequest2 and split the returned
' ResponseDT into a table and an Odgovor string. The index order of each packed array must match
' on both sides of a pack/unpack pair.
Option Strict On
Option Explicit On


Namespace CloudRMServisi2
    
    Partial Public Class CloudRMServisi2Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2)
        Implements LineWin.CloudRMServisi2.ICloudRMServisi2
        
        ''' <summary>
        ''' Handlers of these events receive the outcome of an asynchronous operation; in the
        ''' completion callbacks shown here, a Completed event is raised only if at least one
        ''' handler is attached when the call finishes.
        ''' </summary>
        Public Event Kalkulacije_ImportDS_Excel_SimpleCompleted As EventHandler(Of Kalkulacije_ImportDS_Excel_SimpleCompletedEventArgs)
        
        Public Event Fakture_ImportDS_Excel_SimpleCompleted As EventHandler(Of Fakture_ImportDS_Excel_SimpleCompletedEventArgs)
        
        Public Event Kalkulacije_ImportDS_Excel_JalteVexCompleted As EventHandler(Of Kalkulacije_ImportDS_Excel_JalteVexCompletedEventArgs)
        
        Public Event NarudzbeDobavljaca_ImportDS_Excel_SimpleCompleted As EventHandler(Of NarudzbeDobavljaca_ImportDS_Excel_SimpleCompletedEventArgs)
        
        Public Event NarudzbeKupaca_ImportDS_Excel_SimpleCompleted As EventHandler(Of NarudzbeKupaca_ImportDS_Excel_SimpleCompletedEventArgs)
        
        Public Event Ostali_ZamjeniUlazIzlazCompleted As EventHandler(Of Ostali_ZamjeniUlazIzlazCompletedEventArgs)
        
        Public Event Ostali_OdLageraCompleted As EventHandler(Of Ostali_OdLageraCompletedEventArgs)
        
        Public Function CjenDobavljaca_PopulateCBO(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi2.ICloudRMServisi2.CjenDobavljaca_PopulateCBO
            ' Blocking call that waits on the channel for the reply; communication failures and
            ' service faults reach the caller as exceptions, not as a special return value.
            Return MyBase.Channel.CjenDobavljaca_PopulateCBO(FirmaID)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking; the IAsyncResult returned here must later be passed to
        ''' EndCjenDobavljaca_PopulateCBO, which yields the DataSet or throws the failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCjenDobavljaca_PopulateCBO(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginCjenDobavljaca_PopulateCBO
            Return MyBase.Channel.BeginCjenDobavljaca_PopulateCBO(FirmaID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCjenDobavljaca_PopulateCBO(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndCjenDobavljaca_PopulateCBO
            Return MyBase.Channel.EndCjenDobavljaca_PopulateCBO(result)
        End Function
        
        Private Function OnBeginCjenDobavljaca_PopulateCBO(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Index 0 holds FirmaID because CjenDobavljaca_PopulateCBOAsync packs it there as the
            ' only element.
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginCjenDobavljaca_PopulateCBO(FirmaID, callback, asyncState)
        End Function
        
        Private Function OnEndCjenDobavljaca_PopulateCBO(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndCjenDobavljaca_PopulateCBO(result)
            ' InvokeAsync stores this array as the Results of the finished call, so e.Results(0)
            ' in the Completed event is this DataSet.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnCjenDobavljaca_PopulateCBOCompleted(ByVal state As Object)
            ' VB exposes the event's handler list through this hidden field; when it is Nothing,
            ' nobody is subscribed and the result, including any error, is dropped without notice.
            If (Not (Me.CjenDobavljaca_PopulateCBOCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes its own InvokeAsyncCompletedEventArgs as the state object,
                ' which is why this cast holds.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent CjenDobavljaca_PopulateCBOCompleted(Me, New CjenDobavljaca_PopulateCBOCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub CjenDobavljaca_PopulateCBOAsync(ByVal FirmaID As String)
            ' Passes Nothing as userState, so handlers cannot tell overlapping calls apart by
            ' UserState.
            Me.CjenDobavljaca_PopulateCBOAsync(FirmaID, Nothing)
        End Sub
        
        Public Overloads Sub CjenDobavljaca_PopulateCBOAsync(ByVal FirmaID As String, ByVal userState As Object)
            ' Each of the three delegates is created on first use and kept on the instance, so
            ' later calls reuse them instead of building new ones.
            If (Me.onBeginCjenDobavljaca_PopulateCBODelegate Is Nothing) Then
                Me.onBeginCjenDobavljaca_PopulateCBODelegate = AddressOf Me.OnBeginCjenDobavljaca_PopulateCBO
            End If
            If (Me.onEndCjenDobavljaca_PopulateCBODelegate Is Nothing) Then
                Me.onEndCjenDobavljaca_PopulateCBODelegate = AddressOf Me.OnEndCjenDobavljaca_PopulateCBO
            End If
            If (Me.onCjenDobavljaca_PopulateCBOCompletedDelegate Is Nothing) Then
                Me.onCjenDobavljaca_PopulateCBOCompletedDelegate = AddressOf Me.OnCjenDobavljaca_PopulateCBOCompleted
            End If
            ' InvokeAsync calls the OnBegin delegate with the packed array, OnEnd when the reply
            ' arrives, and then posts OnCompleted through the AsyncOperation it creates for
            ' userState, so the event is raised on the caller's synchronization context when there
            ' is one.
            MyBase.InvokeAsync(Me.onBeginCjenDobavljaca_PopulateCBODelegate, New Object() {FirmaID}, Me.onEndCjenDobavljaca_PopulateCBODelegate, Me.onCjenDobavljaca_PopulateCBOCompletedDelegate, userState)
        End Sub
        
        Public Function KontrolaCijena_PopulateGrid_ZaFakture(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sErr As String) As System.Data.DataSet Implements LineWin.CloudRMServisi2.ICloudRMServisi2.KontrolaCijena_PopulateGrid_ZaFakture
            ' sErr is ByRef, so the reply can overwrite the caller's variable with text from the
            ' service alongside the returned DataSet.
            Return MyBase.Channel.KontrolaCijena_PopulateGrid_ZaFakture(FirmaID, ZagID, sErr)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKontrolaCijena_PopulateGrid_ZaFakture(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sErr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginKontrolaCijena_PopulateGrid_ZaFakture
            ' sErr is ByRef here too, but in this pattern the value coming back from the service
            ' is only delivered by the End call.
            Return MyBase.Channel.BeginKontrolaCijena_PopulateGrid_ZaFakture(FirmaID, ZagID, sErr, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKontrolaCijena_PopulateGrid_ZaFakture(ByRef sErr As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndKontrolaCijena_PopulateGrid_ZaFakture
            ' sErr comes before result and receives the value from the reply; the IAsyncResult
            ' must be the one returned by the matching Begin call.
            Return MyBase.Channel.EndKontrolaCijena_PopulateGrid_ZaFakture(sErr, result)
        End Function
        
        Private Function OnBeginKontrolaCijena_PopulateGrid_ZaFakture(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            ' Index 2 carries whatever sErr the caller gave to the Async overload; that value is
            ' sent, and the service's value returns only through OnEnd.
            Dim sErr As String = CType(inValues(2),String)
            Return Me.BeginKontrolaCijena_PopulateGrid_ZaFakture(FirmaID, ZagID, sErr, callback, asyncState)
        End Function
        
        Private Function OnEndKontrolaCijena_PopulateGrid_ZaFakture(ByVal result As System.IAsyncResult) As Object()
            ' Starts as the default for String, which is Nothing, and is filled through the ByRef
            ' argument of the End call.
            Dim sErr As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndKontrolaCijena_PopulateGrid_ZaFakture(sErr, result)
            ' Out value first, return value second. For ZagID 5 the Async call packs {FirmaID, 5,
            ' sErr}, and the finished call yields {reply text, DataSet}, so e.Results(0) is the
            ' text and e.Results(1) the DataSet.
            Return New Object() {sErr, retVal}
        End Function
        
        Private Sub OnKontrolaCijena_PopulateGrid_ZaFaktureCompleted(ByVal state As Object)
            ' Failures thrown by the End call are caught by InvokeAsync and arrive here in e.Error
            ' rather than being thrown on this path.
            If (Not (Me.KontrolaCijena_PopulateGrid_ZaFaktureCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent KontrolaCijena_PopulateGrid_ZaFaktureCompleted(Me, New KontrolaCijena_PopulateGrid_ZaFaktureCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sErr is ByVal in both Async overloads, so the caller's variable is never updated; the
        ''' reply text reaches handlers only through the event args.
        ''' </summary>
        Public Overloads Sub KontrolaCijena_PopulateGrid_ZaFaktureAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal sErr As String)
            Me.KontrolaCijena_PopulateGrid_ZaFaktureAsync(FirmaID, ZagID, sErr, Nothing)
        End Sub
        
        Public Overloads Sub KontrolaCijena_PopulateGrid_ZaFaktureAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal sErr As String, ByVal userState As Object)
            ' Delegate caching as in CjenDobavljaca_PopulateCBOAsync: built once per client
            ' instance, then reused.
            If (Me.onBeginKontrolaCijena_PopulateGrid_ZaFaktureDelegate Is Nothing) Then
                Me.onBeginKontrolaCijena_PopulateGrid_ZaFaktureDelegate = AddressOf Me.OnBeginKontrolaCijena_PopulateGrid_ZaFakture
            End If
            If (Me.onEndKontrolaCijena_PopulateGrid_ZaFaktureDelegate Is Nothing) Then
                Me.onEndKontrolaCijena_PopulateGrid_ZaFaktureDelegate = AddressOf Me.OnEndKontrolaCijena_PopulateGrid_ZaFakture
            End If
            If (Me.onKontrolaCijena_PopulateGrid_ZaFaktureCompletedDelegate Is Nothing) Then
                Me.onKontrolaCijena_PopulateGrid_ZaFaktureCompletedDelegate = AddressOf Me.OnKontrolaCijena_PopulateGrid_ZaFaktureCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginKontrolaCijena_PopulateGrid_ZaFaktureDelegate, New Object() {FirmaID, ZagID, sErr}, Me.onEndKontrolaCijena_PopulateGrid_ZaFaktureDelegate, Me.onKontrolaCijena_PopulateGrid_ZaFaktureCompletedDelegate, userState)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Report_RadniNaloziServisa(ByVal request As LineWin.CloudRMServisi2.ServisiRequest2) As LineWin.CloudRMServisi2.ResponseDT Implements LineWin.CloudRMServisi2.ICloudRMServisi2.Report_RadniNaloziServisa
            ' Message-style form: the whole ServisiRequest2 is sent and the whole ResponseDT
            ' returned; the next overload offers plain parameters instead.
            Return MyBase.Channel.Report_RadniNaloziServisa(request)
        End Function
        
        Public Function Report_RadniNaloziServisa(ByVal FirmaID As String, ByVal ID_ili_Skladiste As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef Odgovor As String) As System.Data.DataTable
            ' The request object is rebuilt on each call from just the two parameters.
            Dim inValue As LineWin.CloudRMServisi2.ServisiRequest2 = New LineWin.CloudRMServisi2.ServisiRequest2()
            inValue.FirmaID = FirmaID
            inValue.ID_ili_Skladiste = ID_ili_Skladiste
            ' Casting to the interface selects the member that implements
            ' ICloudRMServisi2.Report_RadniNaloziServisa, the request-object overload above, and
            ' not this overload of the same name.
            Dim retVal As LineWin.CloudRMServisi2.ResponseDT = CType(Me,LineWin.CloudRMServisi2.ICloudRMServisi2).Report_RadniNaloziServisa(inValue)
            ' Odgovor is marked Out and is set from the response on each successful return; if the
            ' call throws, this method never assigns it.
            Odgovor = retVal.Odgovor
            Return retVal.DT
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_RadniNaloziServisa(ByVal request As LineWin.CloudRMServisi2.ServisiRequest2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginReport_RadniNaloziServisa
            Return MyBase.Channel.BeginReport_RadniNaloziServisa(request, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_RadniNaloziServisa(ByVal FirmaID As String, ByVal ID_ili_Skladiste As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi2.ServisiRequest2 = New LineWin.CloudRMServisi2.ServisiRequest2()
            inValue.FirmaID = FirmaID
            inValue.ID_ili_Skladiste = ID_ili_Skladiste
            ' Goes through the interface Begin member, so both Begin overloads start the same
            ' channel call and either result can be finished by either End overload.
            Return CType(Me,LineWin.CloudRMServisi2.ICloudRMServisi2).BeginReport_RadniNaloziServisa(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_RadniNaloziServisa(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi2.ResponseDT Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndReport_RadniNaloziServisa
            ' Returns the wrapped ResponseDT unchanged; the next overload splits it into DT and
            ' Odgovor.
            Return MyBase.Channel.EndReport_RadniNaloziServisa(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_RadniNaloziServisa(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef Odgovor As String) As System.Data.DataTable
            ' Needs the IAsyncResult from one of the Begin overloads; a failure of the remote call
            ' is thrown here before Odgovor is assigned.
            Dim retVal As LineWin.CloudRMServisi2.ResponseDT = CType(Me,LineWin.CloudRMServisi2.ICloudRMServisi2).EndReport_RadniNaloziServisa(result)
            Odgovor = retVal.Odgovor
            Return retVal.DT
        End Function
        
        Private Function OnBeginReport_RadniNaloziServisa(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' Indices 0 and 1 match the array {FirmaID, ID_ili_Skladiste} packed by
            ' Report_RadniNaloziServisaAsync; the boxed Integer is unboxed by this cast.
            Dim ID_ili_Skladiste As Integer = CType(inValues(1),Integer)
            ' Uses the parameter overload, which builds the ServisiRequest2, so the async path
            ' sends the same request shape as the blocking one.
            Return Me.BeginReport_RadniNaloziServisa(FirmaID, ID_ili_Skladiste, callback, asyncState)
        End Function
        
        Private Function OnEndReport_RadniNaloziServisa(ByVal result As System.IAsyncResult) As Object()
            ' Placeholder for the Out argument; EndReport_RadniNaloziServisa overwrites it with
            ' retVal.Odgovor.
            Dim Odgovor As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataTable = Me.EndReport_RadniNaloziServisa(result, Odgovor)
            ' Same order as the other out-style results: e.Results(0) is Odgovor and e.Results(1)
            ' the DataTable.
            Return New Object() {Odgovor, retVal}
        End Function
        
        Private Sub OnReport_RadniNaloziServisaCompleted(ByVal state As Object)
            ' Only raised when a handler is attached; an exception from the End call reaches
            ' handlers in e.Error instead.
            If (Not (Me.Report_RadniNaloziServisaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_RadniNaloziServisaCompleted(Me, New Report_RadniNaloziServisaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Report_RadniNaloziServisaAsync(ByVal FirmaID As String, ByVal ID_ili_Skladiste As Integer)
            ' Passes Nothing as userState, as in the other single-call overloads.
            Me.Report_RadniNaloziServisaAsync(FirmaID, ID_ili_Skladiste, Nothing)
        End Sub
        
        Public Overloads Sub Report_RadniNaloziServisaAsync(ByVal FirmaID As String, ByVal ID_ili_Skladiste As Integer, ByVal userState As Object)
            If (Me.onBeginReport_RadniNaloziServisaDelegate Is Nothing) Then
                Me.onBeginReport_RadniNaloziServisaDelegate = AddressOf Me.OnBeginReport_RadniNaloziServisa
            End If
            If (Me.onEndReport_RadniNaloziServisaDelegate Is Nothing) Then
                Me.onEndReport_RadniNaloziServisaDelegate = AddressOf Me.OnEndReport_RadniNaloziServisa
            End If
            If (Me.onReport_RadniNaloziServisaCompletedDelegate Is Nothing) Then
                Me.onReport_RadniNaloziServisaCompletedDelegate = AddressOf Me.OnReport_RadniNaloziServisaCompleted
            End If
            ' FirmaID goes to index 0 and ID_ili_Skladiste to index 1, the order
            ' OnBeginReport_RadniNaloziServisa reads them.
            MyBase.InvokeAsync(Me.onBeginReport_RadniNaloziServisaDelegate, New Object() {FirmaID, ID_ili_Skladiste}, Me.onEndReport_RadniNaloziServisaDelegate, Me.onReport_RadniNaloziServisaCompletedDelegate, userState)
        End Sub
        
        Public Function Kalkulacije_ImportDS_RENNOVEL(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short) As String Implements LineWin.CloudRMServisi2.ICloudRMServisi2.Kalkulacije_ImportDS_RENNOVEL
            ' Passes all seven values to the channel in this order and returns the String the
            ' service replies with.
            Return MyBase.Channel.Kalkulacije_ImportDS_RENNOVEL(FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKalkulacije_ImportDS_RENNOVEL(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginKalkulacije_ImportDS_RENNOVEL
            ' Parameter order here sets the index order that OnBeginKalkulacije_ImportDS_RENNOVEL
            ' expects.
            Return MyBase.Channel.BeginKalkulacije_ImportDS_RENNOVEL(FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKalkulacije_ImportDS_RENNOVEL(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndKalkulacije_ImportDS_RENNOVEL
            ' Must receive the IAsyncResult from BeginKalkulacije_ImportDS_RENNOVEL; failures of
            ' the remote call are thrown here.
            Return MyBase.Channel.EndKalkulacije_ImportDS_RENNOVEL(result)
        End Function
        
        ''' <summary>
        ''' Indices 0 to 6 follow the parameter order of BeginKalkulacije_ImportDS_RENNOVEL. Any
        ''' array packed for this callback must keep that exact order and these exact types, or the
        ''' CType casts fail.
        ''' </summary>
        Private Function OnBeginKalkulacije_ImportDS_RENNOVEL(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim uZagID As Integer = CType(inValues(1),Integer)
            Dim DS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Dim SkladID As Short = CType(inValues(3),Short)
            Dim VS As Short = CType(inValues(4),Short)
            Dim myGNC As Short = CType(inValues(5),Short)
            Dim myGZ As Short = CType(inValues(6),Short)
            Return Me.BeginKalkulacije_ImportDS_RENNOVEL(FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ, callback, asyncState)
        End Function
        
        Private Function OnEndKalkulacije_ImportDS_RENNOVEL(ByVal result As System.IAsyncResult) As Object()
            ' The String reply becomes e.Results(0) for the Completed event.
            Dim retVal As String = Me.EndKalkulacije_ImportDS_RENNOVEL(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnKalkulacije_ImportDS_RENNOVELCompleted(ByVal state As Object)
            ' Raised only if a handler is attached; otherwise the reply and any error in e.Error
            ' are discarded.
            If (Not (Me.Kalkulacije_ImportDS_RENNOVELCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent Kalkulacije_ImportDS_RENNOVELCompleted(Me, New Kalkulacije_ImportDS_RENNOVELCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
